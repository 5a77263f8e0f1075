' Stand-in for the SQL Server store provider (System.Data.SqlClient with its provider services for the
' Entity Framework of System.Data.Entity) that 006_14EDM's model VereinDBModel runs on. It keeps the
' data in SQLite through Mono.Data.Sqlite:
' - the SQL comes from the internal SQL generator and provider manifest of System.Data.SQLite.Linq;
' - Mono's System.Data.Entity lacks its System.Data.Resources.*.xsd resources, so ResolveSchema hands
'   them over from EntityFramework.dll, which holds them under the same names;
' - SQLite returns Int64 (Double, String) where the command tree wants Int32 and the like, so StoreReader
'   converts each column to the type of the tree's result row.
' Registered in the program's config under system.data/DbProviderFactories, invariant "EntityProvider.SQLite".
Imports System.Data.Common
Imports System.Data.Common.CommandTrees
Imports System.Data.Metadata.Edm
Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

Namespace EntityProvider

    Public NotInheritable Class SqliteEntityProviderFactory
        Inherits DbProviderFactory
        Implements IServiceProvider

        Public Shared ReadOnly Instance As New SqliteEntityProviderFactory

        Shared Sub New()
            AddHandler AppDomain.CurrentDomain.ResourceResolve, AddressOf ResolveSchema
            SqliteFunction.RegisterFunction(GetType(CharIndexFunction))
        End Sub

        Private Shared Function ResolveSchema(ByVal sender As Object, ByVal e As ResolveEventArgs) As Assembly
            If Not e.Name.StartsWith("System.Data.Resources.") Then Return Nothing
            Return Assembly.LoadFrom(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EntityFramework.dll"))
        End Function

        Public Overrides Function CreateConnection() As DbConnection
            Return New SqliteConnection()
        End Function

        Public Function GetService(ByVal serviceType As Type) As Object Implements IServiceProvider.GetService
            Return If(serviceType Is GetType(DbProviderServices), SqliteEntityProviderServices.Instance, Nothing)
        End Function
    End Class

    ' CHARINDEX(part, text): the 1-based position of part in text, 0 if it is missing. The SQL generator
    ' writes it for String.Contains/IndexOf; SQLite itself lacks it.
    <SqliteFunction(Name:="CHARINDEX", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class CharIndexFunction
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args As Object()) As Object
            If args(0) Is DBNull.Value OrElse args(1) Is DBNull.Value Then Return DBNull.Value
            ' Matching is ordinal and so case-sensitive, whereas SQL Server's CHARINDEX compares
            ' under the collation in force, which is often case-insensitive.
            Return CStr(args(1)).IndexOf(CStr(args(0)), StringComparison.Ordinal) + 1
        End Function
    End Class

    Friend NotInheritable Class SqliteEntityProviderServices
        Inherits DbProviderServices

        Friend Shared ReadOnly Instance As New SqliteEntityProviderServices
        Private Shared ReadOnly ManifestType As Type = Type.GetType("System.Data.SQLite.Linq.SQLiteProviderManifest, System.Data.SQLite.Linq", True)
        Private Shared ReadOnly GenerateSql As MethodInfo = Type.GetType("System.Data.SQLite.Linq.SqlGenerator, System.Data.SQLite.Linq", True).GetMethod("GenerateSql",
            BindingFlags.NonPublic Or BindingFlags.Static, Nothing,
            {ManifestType, GetType(DbCommandTree), GetType(List(Of DbParameter)).MakeByRefType(), GetType(CommandType).MakeByRefType()}, Nothing)

        Protected Overrides Function GetDbProviderManifestToken(ByVal connection As DbConnection) As String
            ' The token is fixed whatever the connection, whereas SQL Server's provider services
            ' derive it from the server's version.
            Return "ISO8601"
        End Function

        Protected Overrides Function GetDbProviderManifest(ByVal manifestToken As String) As DbProviderManifest
            Return CType(Activator.CreateInstance(ManifestType, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {manifestToken}, Nothing), DbProviderManifest)
        End Function

        Protected Overrides Function CreateDbCommandDefinition(ByVal providerManifest As DbProviderManifest, ByVal commandTree As DbCommandTree) As DbCommandDefinition
            Dim args As Object() = {providerManifest, commandTree, Nothing, Nothing}
            Dim sql As String = CStr(GenerateSql.Invoke(Nothing, args))
            ' last_rows_affected() is a function of System.Data.SQLite's own engine; SQLite calls it changes().
            Dim prototype As New SqliteCommand(sql.Replace("last_rows_affected()", "changes()"))
            prototype.CommandType = CType(args(3), CommandType)
            ' Query parameters keep their plain names, under which the Entity Framework sets their values.
            For Each p As KeyValuePair(Of String, TypeUsage) In commandTree.Parameters
                prototype.Parameters.Add(New SqliteParameter(p.Key))
            Next
            If args(2) IsNot Nothing Then
                For Each p As DbParameter In CType(args(2), List(Of DbParameter))
                    prototype.Parameters.Add(New SqliteParameter(p.ParameterName, p.DbType) With {.Value = p.Value})
                Next
            End If
            Return New StoreCommandDefinition(prototype, ResultTypes(commandTree))
        End Function

        ' The CLR types of the columns the tree returns: the query's rows or the inserted/updated row's
        ' server-generated values.
        Private Shared Function ResultTypes(ByVal tree As DbCommandTree) As Type()
            Dim result As DbExpression = Nothing
            If TypeOf tree Is DbQueryCommandTree Then result = CType(tree, DbQueryCommandTree).Query
            If TypeOf tree Is DbInsertCommandTree Then result = CType(tree, DbInsertCommandTree).Returning
            If TypeOf tree Is DbUpdateCommandTree Then result = CType(tree, DbUpdateCommandTree).Returning
            If result Is Nothing Then Return New Type() {}
            Dim row As EdmType = result.ResultType.EdmType
            If TypeOf row Is CollectionType Then row = CType(row, CollectionType).TypeUsage.EdmType
            Dim members As IEnumerable(Of TypeUsage) = If(TypeOf row Is RowType,
                CType(row, RowType).Properties.Select(Function(p) p.TypeUsage), {result.ResultType})
            Return members.Select(Function(t) If(TypeOf t.EdmType Is PrimitiveType, CType(t.EdmType, PrimitiveType).ClrEquivalentType, Nothing)).ToArray()
        End Function
    End Class

    Friend NotInheritable Class StoreCommandDefinition
        Inherits DbCommandDefinition

        Private ReadOnly _prototype As SqliteCommand
        Private ReadOnly _types As Type()

        Friend Sub New(ByVal prototype As SqliteCommand, ByVal types As Type())
            _prototype = prototype
            _types = types
        End Sub

        Public Overrides Function CreateCommand() As DbCommand
            Return New StoreCommand(CType(_prototype.Clone(), SqliteCommand), _types)
        End Function
    End Class

    ' A SqliteCommand whose readers hand back the command tree's column types.
    Friend NotInheritable Class StoreCommand
        Inherits DbCommand

        Private ReadOnly _inner As SqliteCommand
        Private ReadOnly _types As Type()

        Friend Sub New(ByVal inner As SqliteCommand, ByVal types As Type())
            _inner = inner
            _types = types
        End Sub

        ' SQLite binds a parameter only under the name the SQL text gives it (@p0).
        Private Function Prepared() As SqliteCommand
            For Each p As SqliteParameter In _inner.Parameters
                If Not p.ParameterName.StartsWith("@") Then p.ParameterName = "@" & p.ParameterName
            Next
            Return _inner
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return New StoreReader(Prepared().ExecuteReader(behavior), _types)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Prepared().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Prepared().ExecuteScalar()
        End Function

        Public Overrides Property CommandText As String
            Get
                Return _inner.CommandText
            End Get
            Set(ByVal value As String)
                _inner.CommandText = value
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return _inner.CommandTimeout
            End Get
            Set(ByVal value As Integer)
                _inner.CommandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return _inner.CommandType
            End Get
            Set(ByVal value As CommandType)
                _inner.CommandType = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean
            Get
                ' This always reports False and drops any value that is set, whereas SqlCommand
                ' keeps the value, which starts as True.
                Return False
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return _inner.UpdatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                _inner.UpdatedRowSource = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _inner.Connection
            End Get
            Set(ByVal value As DbConnection)
                _inner.Connection = CType(value, SqliteConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _inner.Parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _inner.Transaction
            End Get
            Set(ByVal value As DbTransaction)
                _inner.Transaction = CType(value, SqliteTransaction)
            End Set
        End Property

        Public Overrides Sub Cancel()
            _inner.Cancel()
        End Sub

        Public Overrides Sub Prepare()
            _inner.Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return _inner.CreateParameter()
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ' Reads SQLite's values as the types the command tree asks for (Int64 -> Int32, ...).
    Friend NotInheritable Class StoreReader
        Inherits DbDataReader

        Private ReadOnly _inner As DbDataReader
        Private ReadOnly _types As Type()

        Friend Sub New(ByVal inner As DbDataReader, ByVal types As Type())
            _inner = inner
            _types = types
        End Sub

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Dim value As Object = _inner.GetValue(ordinal)
            Dim target As Type = If(ordinal < _types.Length, _types(ordinal), Nothing)
            If target Is Nothing OrElse value Is DBNull.Value OrElse target.IsInstanceOfType(value) Then Return value
            Return Convert.ChangeType(value, target, CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetValues(ByVal values As Object()) As Integer
            Dim n As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return If(ordinal < _types.Length AndAlso _types(ordinal) IsNot Nothing, _types(ordinal), _inner.GetFieldType(ordinal))
        End Function

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return Convert.ToDateTime(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return CType(GetValue(ordinal), Guid)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return Convert.ToString(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Byte(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Char(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return _inner.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _inner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _inner.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return _inner.GetOrdinal(name)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Return _inner.GetSchemaTable()
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _inner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return _inner.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _inner.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _inner.RecordsAffected
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return _inner.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return _inner.NextResult()
        End Function

        Public Overrides Sub Close()
            _inner.Close()
        End Sub
    End Class

End Namespace
