' Stand-in for ADODB (Microsoft ActiveX Data Objects) on the Access database engine stand-in: a
' connection to the SQLite file of the Data Source, commands with Jet's PARAMETERS clause, recordsets.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace ADODB

    Public Enum CommandTypeEnum
        adCmdText = 1 : adCmdUnknown = 8
    End Enum
    Public Enum SchemaEnum
        adSchemaProviderSpecific = -1
    End Enum

    Public Class [Property]
        Public Property Name() As String
        Public Property Value() As Object
    End Class

    Public Class Properties
        Inherits Jet.NamedList(Of [Property])
        Friend Sub Add(ByVal name As String, ByVal value As Object)
            Items.Add(New [Property] With {.Name = name, .Value = value})
        End Sub
    End Class

    Public Class Connection
        ' The connections opened in this process, for the user roster (Jet's lock file).
        Private Shared ReadOnly Roster As New List(Of Connection)
        Private ReadOnly _props As New Properties
        Private _user As String
        Friend Sqlite As SqliteConnection
        Public Property ConnectionString() As String = ""

        Public ReadOnly Property Version() As String
            Get
                ' The version is fixed, whereas ADO reports the version of the installed library.
                Return "2.8"
            End Get
        End Property

        Friend ReadOnly Property SystemDatabase() As String
            Get
                Return Jet.JetFile.GetValue(ConnectionString, "Jet OLEDB:System Database")
            End Get
        End Property

        Public Sub Open(Optional ByVal connectionString As String = "", Optional ByVal userID As String = "", Optional ByVal password As String = "", Optional ByVal options As Integer = -1)
            ' The password and options arguments are never used here, whereas ADO hands them on to
            ' the provider.
            If connectionString <> "" Then Me.ConnectionString = connectionString
            Sqlite = Jet.JetFile.Open(Me.ConnectionString)
            _user = If(userID <> "", userID, If(Jet.JetFile.GetValue(Me.ConnectionString, "User ID"), "Admin"))
            _props.Add("Provider", Jet.JetFile.GetValue(Me.ConnectionString, "Provider"))
            _props.Add("Data Source", Jet.JetFile.GetValue(Me.ConnectionString, "Data Source"))
            _props.Add("User ID", _user)
            _props.Add("DBMS Name", "MS Jet (Stand-in auf SQLite)")
            _props.Add("DBMS Version", Jet.JetSchema.Scalar(Sqlite, "SELECT sqlite_version()"))
            _props.Add("Jet OLEDB:System database", If(SystemDatabase, Jet.Workgroup.DefaultPath))
            _props.Add("Jet OLEDB:Encrypt Database", Jet.JetSchema.GetProp(Sqlite, "", "", "Jet OLEDB:Encrypt Database") IsNot Nothing)
            _props.Add("Jet OLEDB:Page Size", Jet.JetSchema.Scalar(Sqlite, "PRAGMA page_size"))
            SyncLock Roster
                Roster.Add(Me)
            End SyncLock
        End Sub

        Public ReadOnly Property Properties() As Properties
            Get
                Return _props
            End Get
        End Property

        ' Closes the file and leaves the user roster.
        Public Sub Close()
            Sqlite.Close()
            Sqlite = Nothing
            SyncLock Roster
                Roster.Remove(Me)
            End SyncLock
        End Sub

        ' Only Jet's user roster ({947bb102-5d43-11d1-bdbf-00c04fb92675}): who has the database open.
        Public Function OpenSchema(ByVal schema As SchemaEnum, Optional ByVal restrictions As Object = Nothing, Optional ByVal schemaID As Object = Nothing) As Recordset
            ' The schema, restrictions and schemaID arguments are ignored, so every call returns
            ' the user roster, whereas ADO with adSchemaProviderSpecific returns the schema that
            ' schemaID names.
            Dim t As New DataTable
            For Each c As String In {"COMPUTER_NAME", "LOGIN_NAME", "CONNECTED", "SUSPECT_STATE"}
                t.Columns.Add(c, GetType(Object))
            Next
            Dim file As String = IO.Path.GetFullPath(Jet.JetFile.MapPath(Jet.JetFile.GetValue(ConnectionString, "Data Source")))
            SyncLock Roster
                For Each c As Connection In Roster
                    If c.Sqlite IsNot Nothing AndAlso IO.Path.GetFullPath(Jet.JetFile.MapPath(Jet.JetFile.GetValue(c.ConnectionString, "Data Source"))) = file _
                        AndAlso t.Select("LOGIN_NAME = '" & c._user.Replace("'", "''") & "'").Length = 0 Then
                        t.Rows.Add(Environment.MachineName, c._user, True, DBNull.Value)
                    End If
                Next
            End SyncLock
            Return New Recordset(t)
        End Function
    End Class

    Public Class Parameter
        Public Property Name() As String
        Public Property Value() As Object
    End Class

    Public Class Parameters
        Inherits Jet.NamedList(Of Parameter)
    End Class

    Public Class Command
        Private _text As String = ""
        Private _params As New Parameters
        Public Property CommandType() As CommandTypeEnum = CommandTypeEnum.adCmdUnknown
        Public ReadOnly Property Properties() As New Properties

        ' Setting the text declares the parameters of its PARAMETERS clause.
        Public Property CommandText() As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                _params = New Parameters
                Dim m As Match = Regex.Match(value, "^\s*PARAMETERS\s+(.*?);", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                If m.Success Then
                    For Each p As String In m.Groups(1).Value.Split(","c)
                        Dim pm As Match = Regex.Match(p.Trim(), "^(\[(?<n>[^\]]+)\]|(?<n>\S+))\s*(?<t>.*)$")
                        _params.Load(New Parameter With {.Name = pm.Groups("n").Value})
                    Next
                End If
            End Set
        End Property

        Public ReadOnly Property Parameters() As Parameters
            Get
                Return _params
            End Get
        End Property
    End Class

    Public Class Field
        Public Property Name() As String
        Public Property Value() As Object
    End Class

    Public Class Fields
        Inherits Jet.NamedList(Of Field)
    End Class

    Public Class Recordset
        Private ReadOnly _rows As DataTable
        Private _pos As Integer

        Friend Sub New(ByVal rows As DataTable)
            _rows = rows
        End Sub

        Public ReadOnly Property EOF() As Boolean
            Get
                Return _pos >= _rows.Rows.Count
            End Get
        End Property

        Public Sub MoveNext()
            If EOF Then Throw Jet.JetSchema.Fail("Entweder BOF oder EOF ist True, oder der aktuelle Datensatz wurde gelöscht.")
            _pos += 1
        End Sub

        Public ReadOnly Property Fields() As Fields
            Get
                If EOF Then Throw Jet.JetSchema.Fail("Entweder BOF oder EOF ist True, oder der aktuelle Datensatz wurde gelöscht.")
                ' Each read copies the current row into a new collection, so a Fields object kept
                ' across MoveNext still shows the old record, whereas ADO's Fields follow the
                ' current record.
                Dim f As New Fields
                For Each c As DataColumn In _rows.Columns
                    f.Load(New Field With {.Name = c.ColumnName, .Value = _rows.Rows(_pos)(c)})
                Next
                Return f
            End Get
        End Property
    End Class

End Namespace
