' Stand-in for ADOX (Microsoft ADO Ext. for DDL and Security) on the Access database engine stand-in:
' the catalog of a Jet database whose file is a plain SQLite database. Tables, columns, indexes and
' keys are SQLite's own; dates, descriptions, stored procedures and permissions are rows of the
' system table MSysProperties; users and groups live in the workgroup file (also SQLite).
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace ADOX

    Public Enum DataTypeEnum
        adEmpty = 0 : adSmallInt = 2 : adInteger = 3 : adSingle = 4 : adDouble = 5 : adCurrency = 6
        adDate = 7 : adBoolean = 11 : adIUnknown = 13 : adUnsignedTinyInt = 17
        adGUID = 72 : adNumeric = 131
        adVarWChar = 202 : adLongVarWChar = 203 : adVarBinary = 204 : adLongVarBinary = 205
    End Enum
    Public Enum KeyTypeEnum
        adKeyPrimary = 1 : adKeyForeign = 2
    End Enum
    Public Enum RuleEnum
        adRINone = 0 : adRICascade = 1 : adRISetNull = 2 : adRISetDefault = 3
    End Enum
    Public Enum ObjectTypeEnum
        adPermObjTable = 1
    End Enum
    Public Enum ActionEnum
        adAccessSet = 2
    End Enum
    Public Enum InheritTypeEnum
        adInheritNone = 0
    End Enum
    Public Enum RightsEnum
        adRightNone = 0 : adRightDrop = 256 : adRightReadDesign = 1024
        adRightWriteDesign = 2048 : adRightCreate = 16384
        adRightInsert = 32768 : adRightDelete = 65536 : adRightReadPermissions = 131072
        adRightWritePermissions = 262144 : adRightWriteOwner = 524288
        adRightFull = 268435456 : adRightUpdate = 1073741824 : adRightRead = &H80000000
    End Enum

    Public Class Catalog
        Private _cnn As ADODB.Connection

        Public Sub New()
        End Sub
        Friend Sub New(ByVal cn As SqliteConnection)
            _cnn = New ADODB.Connection With {.Sqlite = cn}
        End Sub

        ' Creates the database file (and the workgroup file it names) and opens it.
        Public Function Create(ByVal connectString As String) As Object
            Dim path As String = Jet.JetFile.MapPath(Jet.JetFile.GetValue(connectString, "Data Source"))
            If IO.File.Exists(path) Then Throw Jet.JetSchema.Fail("Datenbank existiert bereits.")
            Using cn As New SqliteConnection("Data Source=" & path)
                cn.Open()
                Jet.JetSchema.EnsureMeta(cn)
            End Using
            Dim cnn As New ADODB.Connection
            cnn.Open(connectString)
            If cnn.SystemDatabase IsNot Nothing Then Jet.Workgroup.Open(cnn.SystemDatabase).Dispose()
            _cnn = cnn
            Return cnn
        End Function

        Public Property ActiveConnection() As Object
            Get
                Return _cnn
            End Get
            Set(ByVal value As Object)
                ' ADOX also accepts a connection string here and opens it. This stub takes only an
                ' ADODB.Connection, so a string fails the DirectCast with an InvalidCastException.
                _cnn = DirectCast(value, ADODB.Connection)
            End Set
        End Property

        Friend ReadOnly Property Cn() As SqliteConnection
            Get
                If _cnn Is Nothing OrElse _cnn.Sqlite Is Nothing Then Throw Jet.JetSchema.Fail("Die Verbindung kann nicht verwendet werden, um diesen Vorgang auszuführen. Sie ist entweder geschlossen oder in diesem Zusammenhang ungültig.")
                Return _cnn.Sqlite
            End Get
        End Property

        Friend Function Workgroup() As SqliteConnection
            Dim check As SqliteConnection = Cn
            Return Jet.Workgroup.Open(_cnn.SystemDatabase)
        End Function

        ''' <summary>
        ''' Each access reads the catalog anew. Append on Tables, Views, Procedures, Users and
        ''' Groups does not add to the collection it is called on, so an appended object shows only
        ''' on the next read. ADOX collections show an appended object at once.
        ''' </summary>
        Public ReadOnly Property Tables() As Tables
            Get
                Return New Tables(Me)
            End Get
        End Property
        Public ReadOnly Property Views() As Views
            Get
                Return New Views(Me)
            End Get
        End Property
        Public ReadOnly Property Procedures() As Procedures
            Get
                Return New Procedures(Me)
            End Get
        End Property
        Public ReadOnly Property Users() As Users
            Get
                Return New Users(Me, Nothing)
            End Get
        End Property
        Public ReadOnly Property Groups() As Groups
            Get
                Return New Groups(Me)
            End Get
        End Property
    End Class

    Public Class Tables
        Inherits Jet.NamedList(Of Table)
        Private ReadOnly _cat As Catalog
        Friend Sub New(ByVal cat As Catalog)
            _cat = cat
            ' ADOX on Jet also lists stored queries in Tables, with the type VIEW. This stub lists
            ' only SQLite tables here.
            For Each r As DataRow In Jet.JetSchema.Query(cat.Cn, "SELECT name FROM sqlite_master WHERE type='table' AND name NOT LIKE 'sqlite%' ORDER BY name").Rows
                Items.Add(New Table With {.Name = CStr(r(0)), .Catalog = cat})
            Next
        End Sub
        Public Sub Append(ByVal item As Object)
            Dim t As Table = DirectCast(item, Table)
            If Jet.JetSchema.Exists(_cat.Cn, t.Name) Then Throw Jet.JetSchema.Fail("Die Tabelle '" & t.Name & "' ist bereits vorhanden.")
            Dim def As New Jet.TableDef With {.Name = t.Name}
            For Each c As Column In t.Columns
                def.AddColumn(c)
            Next
            Jet.JetSchema.Exec(_cat.Cn, def.ToSql(t.Name))
            Jet.JetSchema.Touch(_cat.Cn, t.Name, True)
            t.Catalog = _cat
        End Sub
    End Class

    Public Class Table
        Private _cols As New Columns(Nothing)
        Private _idx As New Indexes(Nothing)
        Private _keys As New Keys(Nothing)
        Friend Catalog As Catalog
        Public Property Name() As String

        Public ReadOnly Property Type() As String
            Get
                Return If(Name.StartsWith("MSys", StringComparison.OrdinalIgnoreCase), "SYSTEM TABLE", "TABLE")
            End Get
        End Property
        Public ReadOnly Property DateCreated() As Object
            Get
                Return Jet.JetSchema.GetDate(Catalog.Cn, Name, "DateCreated")
            End Get
        End Property
        Public ReadOnly Property DateModified() As Object
            Get
                Return Jet.JetSchema.GetDate(Catalog.Cn, Name, "DateModified")
            End Get
        End Property
        Public ReadOnly Property Properties() As ADODB.Properties
            Get
                Dim p As New ADODB.Properties
                p.Add("Temporary Table", False)
                p.Add("Description", If(Jet.JetSchema.GetProp(Catalog.Cn, Name, "", "Description"), ""))
                Return p
            End Get
        End Property
        Public ReadOnly Property Columns() As Columns
            Get
                If Catalog Is Nothing Then Return _cols
                Dim cols As New Columns(Me)
                Dim def As Jet.TableDef = Jet.TableDef.Load(Catalog.Cn, Name)
                For Each c As Jet.ColDef In def.Cols
                    cols.Load(c.ToColumn(Catalog, Name))
                Next
                Return cols
            End Get
        End Property
        Public ReadOnly Property Indexes() As Indexes
            Get
                If Catalog Is Nothing Then Return _idx
                Dim list As New Indexes(Me)
                Dim def As Jet.TableDef = Jet.TableDef.Load(Catalog.Cn, Name)
                If def.PkCols.Count > 0 Then list.Load(NewIndex(def.PkName, def.PkCols, True, True))
                For Each r As DataRow In Jet.JetSchema.Query(Catalog.Cn, "PRAGMA index_list(" & Jet.JetSchema.Q(Name) & ")").Rows
                    If CStr(r("origin")) = "pk" Then Continue For
                    Dim cols As New List(Of String)
                    For Each c As DataRow In Jet.JetSchema.Query(Catalog.Cn, "PRAGMA index_info(" & Jet.JetSchema.Q(CStr(r("name"))) & ")").Rows
                        cols.Add(CStr(c("name")))
                    Next
                    list.Load(NewIndex(CStr(r("name")), cols, False, CLng(r("unique")) = 1))
                Next
                Return list
            End Get
        End Property
        Public ReadOnly Property Keys() As Keys
            Get
                If Catalog Is Nothing Then Return _keys
                Dim list As New Keys(Me)
                Dim def As Jet.TableDef = Jet.TableDef.Load(Catalog.Cn, Name)
                If def.PkCols.Count > 0 Then
                    Dim k As New Key With {.Name = def.PkName, .Type = KeyTypeEnum.adKeyPrimary}
                    For Each c As String In def.PkCols : k.Columns.Append(c) : Next
                    list.Load(k)
                End If
                For Each f As Jet.FkDef In def.Fks
                    Dim k As New Key With {.Name = f.Name, .Type = KeyTypeEnum.adKeyForeign, .RelatedTable = f.RefTable, .DeleteRule = f.Rule}
                    For i As Integer = 0 To f.Cols.Count - 1
                        k.Columns.Append(f.Cols(i))
                        k.Columns(i).RelatedColumn = f.RefCols(i)
                    Next
                    list.Load(k)
                Next
                Return list
            End Get
        End Property

        Private Shared Function NewIndex(ByVal name As String, ByVal cols As List(Of String), ByVal pk As Boolean, ByVal unique As Boolean) As Index
            Dim ix As New Index With {.Name = name, .PrimaryKey = pk, .Unique = unique}
            For Each c As String In cols : ix.Columns.Append(c) : Next
            Return ix
        End Function
    End Class

    Public Class Columns
        Inherits Jet.NamedList(Of Column)
        Private ReadOnly _table As Table
        Friend Sub New(ByVal table As Table)
            _table = table
        End Sub
        Public Sub Append(ByVal item As Object, Optional ByVal type As DataTypeEnum = DataTypeEnum.adVarWChar, Optional ByVal definedSize As Integer = 0)
            Dim c As Column = TryCast(item, Column)
            If c Is Nothing Then c = New Column With {.Name = CStr(item), .Type = type, .DefinedSize = definedSize}
            If _table IsNot Nothing Then
                ' Appending to a table of the database rebuilds it with the new column.
                Dim cn As SqliteConnection = _table.Catalog.Cn
                Dim def As Jet.TableDef = Jet.TableDef.Load(cn, _table.Name)
                If def.Find(c.Name) IsNot Nothing Then Throw Jet.JetSchema.Fail("Das Feld '" & c.Name & "' ist bereits in der Tabelle '" & _table.Name & "' vorhanden.")
                def.AddColumn(c)
                def.Save(cn)
            End If
            Items.Add(c)
        End Sub
    End Class

    Public Class Column
        Private ReadOnly _props As New ADODB.Properties
        Public Property Name() As String
        Public Property Type() As DataTypeEnum = DataTypeEnum.adVarWChar
        Public Property DefinedSize() As Integer
        Public Property ParentCatalog() As Catalog
        Public Property RelatedColumn() As String
        ''' <summary>
        ''' Here these provider properties can be read and set without ParentCatalog, and only these
        ''' six exist. ADOX raises an error on provider properties until ParentCatalog is set.
        ''' </summary>
        Public Sub New()
            _props.Add("Autoincrement", False)
            _props.Add("Default", Nothing)
            _props.Add("Description", "")
            _props.Add("Nullable", True)
            _props.Add("Jet OLEDB:Allow Zero Length", False)
            _props.Add("Jet OLEDB:AutoGenerate", False)
        End Sub
        Public ReadOnly Property Properties() As ADODB.Properties
            Get
                Return _props
            End Get
        End Property
    End Class

    Public Class Indexes
        Inherits Jet.NamedList(Of Index)
        Private ReadOnly _table As Table
        Friend Sub New(ByVal table As Table)
            _table = table
        End Sub
        ''' <summary>
        ''' The columns argument is ignored, and item must be an Index object. ADOX also takes an
        ''' index name, with its column names passed in columns.
        ''' </summary>
        Public Sub Append(ByVal item As Object, Optional ByVal columns As Object = Nothing)
            Dim ix As Index = DirectCast(item, Index)
            If _table IsNot Nothing Then
                Dim cn As SqliteConnection = _table.Catalog.Cn
                Dim cols As New List(Of String)
                For Each c As Column In ix.Columns : cols.Add(c.Name) : Next
                If ix.PrimaryKey Then
                    Dim def As Jet.TableDef = Jet.TableDef.Load(cn, _table.Name)
                    def.SetPrimaryKey(ix.Name, cols)
                    def.Save(cn)
                Else
                    Jet.JetSchema.CreateIndex(cn, _table.Name, ix.Name, cols, ix.Unique)
                End If
            End If
            Items.Add(ix)
        End Sub
    End Class

    Public Class Index
        Public Property Name() As String
        Public Property PrimaryKey() As Boolean
        Public Property Unique() As Boolean
        Public ReadOnly Property Columns() As New Columns(Nothing)
    End Class

    Public Class Keys
        Inherits Jet.NamedList(Of Key)
        Private ReadOnly _table As Table
        Friend Sub New(ByVal table As Table)
            _table = table
        End Sub
        ''' <summary>
        ''' The arguments type, column, relatedTable and relatedColumn are ignored, and item must be
        ''' a Key object. Any key appended to a table of the database is written as a foreign key,
        ''' whatever its Type. ADOX takes a key name together with those arguments, and creates a
        ''' primary key for adKeyPrimary.
        ''' </summary>
        Public Sub Append(ByVal item As Object, Optional ByVal type As KeyTypeEnum = KeyTypeEnum.adKeyPrimary, Optional ByVal column As Object = Nothing, Optional ByVal relatedTable As String = "", Optional ByVal relatedColumn As String = "")
            Dim k As Key = DirectCast(item, Key)
            If _table IsNot Nothing Then
                Dim cn As SqliteConnection = _table.Catalog.Cn
                Dim def As Jet.TableDef = Jet.TableDef.Load(cn, _table.Name)
                If Jet.TableDef.Load(cn, k.RelatedTable).Cols.Count = 0 Then Throw Jet.JetSchema.Fail("Die Tabelle '" & k.RelatedTable & "' wurde nicht gefunden.")
                Dim f As New Jet.FkDef With {.Name = k.Name, .RefTable = k.RelatedTable, .Rule = k.DeleteRule}
                For Each c As Column In k.Columns
                    f.Cols.Add(c.Name)
                    f.RefCols.Add(c.RelatedColumn)
                Next
                def.Fks.Add(f)
                def.Save(cn)
            End If
            Items.Add(k)
        End Sub
    End Class

    Public Class Key
        Public Property Name() As String
        Public Property Type() As KeyTypeEnum = KeyTypeEnum.adKeyPrimary
        Public Property RelatedTable() As String
        Public Property DeleteRule() As RuleEnum
        Public ReadOnly Property Columns() As New Columns(Nothing)
    End Class

    ' A stored query: a view is a SQLite view, a procedure (with PARAMETERS) a row of MSysProperties.
    Public Class View
        Friend Catalog As Catalog
        Friend Sql As String
        Public Property Name() As String
        Public ReadOnly Property DateCreated() As Object
            Get
                Return Jet.JetSchema.GetDate(Catalog.Cn, Name, "DateCreated")
            End Get
        End Property
        Public ReadOnly Property DateModified() As Object
            Get
                Return Jet.JetSchema.GetDate(Catalog.Cn, Name, "DateModified")
            End Get
        End Property
        Public ReadOnly Property Command() As Object
            Get
                Dim cmd As New ADODB.Command
                cmd.CommandText = Sql
                Return cmd
            End Get
        End Property
    End Class

    Public Class Procedure
        Inherits View
    End Class

    Public Class Views
        Inherits Jet.NamedList(Of View)
        Private ReadOnly _cat As Catalog
        Friend Sub New(ByVal cat As Catalog)
            _cat = cat
            For Each r As DataRow In Jet.JetSchema.Query(cat.Cn, "SELECT name, sql FROM sqlite_master WHERE type='view' ORDER BY name").Rows
                Items.Add(New View With {.Name = CStr(r(0)), .Catalog = cat, .Sql = Regex.Replace(CStr(r(1)), "^CREATE\s+VIEW\s+(""[^""]*""|\S+)\s+AS\s+", "", RegexOptions.IgnoreCase)})
            Next
        End Sub
        Public Sub Append(ByVal name As String, ByVal command As Object)
            Dim sql As String = CStr(command.CommandText).Trim().TrimEnd(";"c)
            If Jet.JetSchema.Exists(_cat.Cn, name) Then Throw Jet.JetSchema.Fail("Das Objekt '" & name & "' ist bereits vorhanden.")
            Jet.JetSchema.Exec(_cat.Cn, "CREATE VIEW " & Jet.JetSchema.Q(name) & " AS " & sql)
            Jet.JetSchema.Touch(_cat.Cn, name, True)
        End Sub
    End Class

    Public Class Procedures
        Inherits Jet.NamedList(Of Procedure)
        Private ReadOnly _cat As Catalog
        Friend Sub New(ByVal cat As Catalog)
            _cat = cat
            For Each r As DataRow In Jet.JetSchema.Query(cat.Cn, "SELECT ObjectName, Value FROM MSysProperties WHERE Name='Procedure' ORDER BY ObjectName").Rows
                Items.Add(New Procedure With {.Name = CStr(r(0)), .Catalog = cat, .Sql = CStr(r(1))})
            Next
        End Sub
        Public Sub Append(ByVal name As String, ByVal command As Object)
            Dim cn As SqliteConnection = _cat.Cn
            If Jet.JetSchema.Exists(cn, name) Then Throw Jet.JetSchema.Fail("Das Objekt '" & name & "' ist bereits vorhanden.")
            Jet.JetSchema.SetProp(cn, name, "", "Procedure", CStr(command.CommandText).Trim())
            Jet.JetSchema.Touch(cn, name, True)
        End Sub
    End Class

    ' Users and groups are accounts of the workgroup file; their rights on objects are kept in the database.
    Public Class User
        Friend Catalog As Catalog
        Public Property Name() As String
        Public Overridable Sub ChangePassword(ByVal oldPassword As String, ByVal newPassword As String)
            Using wg As SqliteConnection = Catalog.Workgroup()
                If oldPassword <> CStr(Jet.JetSchema.Query(wg, "SELECT Password FROM MSysAccounts WHERE Name=@p0", Name).Rows(0)(0)) Then Throw Jet.JetSchema.Fail("Kein gültiges Kennwort.")
                Jet.JetSchema.Exec(wg, "UPDATE MSysAccounts SET Password=@p1 WHERE Name=@p0", Name, newPassword)
            End Using
        End Sub
        ''' <summary>
        ''' The arguments objectType and objectTypeId are ignored, so rights are looked up by object
        ''' name alone. ADOX uses them to tell which kind of object is meant.
        ''' </summary>
        Public Function GetPermissions(ByVal name As Object, ByVal objectType As ObjectTypeEnum, Optional ByVal objectTypeId As Object = Nothing) As RightsEnum
            Dim r As Integer
            Jet.JetSchema.Aces(Catalog.Cn, CStr(name)).TryGetValue(Me.Name, r)
            Return CType(r, RightsEnum)
        End Function
        ''' <summary>
        ''' The arguments action and inherit are ignored, so every call replaces the account's
        ''' rights as adAccessSet does. ADOX grants, denies or revokes rights according to the
        ''' action.
        ''' </summary>
        Public Sub SetPermissions(ByVal name As Object, ByVal objectType As ObjectTypeEnum, ByVal action As ActionEnum, ByVal rights As RightsEnum, Optional ByVal inherit As InheritTypeEnum = InheritTypeEnum.adInheritNone, Optional ByVal objectTypeId As Object = Nothing)
            Dim cn As SqliteConnection = Catalog.Cn
            Dim aces As Dictionary(Of String, Integer) = Jet.JetSchema.Aces(cn, CStr(name))
            aces(Me.Name) = If(rights = RightsEnum.adRightFull, Jet.JetSchema.TableRights, CInt(rights))
            Jet.JetSchema.Exec(cn, "DELETE FROM MSysProperties WHERE ObjectName=@p0 AND Name LIKE 'ACE:%'", CStr(name))
            For Each a As KeyValuePair(Of String, Integer) In aces
                If a.Value <> 0 Then Jet.JetSchema.SetProp(cn, CStr(name), "", "ACE:" & a.Key, a.Value.ToString())
            Next
        End Sub
    End Class

    Public Class Group
        Inherits User
        Public ReadOnly Property Users() As Users
            Get
                Return New Users(Catalog, Name)
            End Get
        End Property
    End Class

    Public Class Users
        Inherits Jet.NamedList(Of User)
        Private ReadOnly _cat As Catalog
        Private ReadOnly _group As String
        Friend Sub New(ByVal cat As Catalog, ByVal group As String)
            _cat = cat
            _group = group
            Using wg As SqliteConnection = cat.Workgroup()
                Dim sql As String = If(group Is Nothing, "SELECT Name FROM MSysAccounts WHERE FGroup=0 ORDER BY Name", "SELECT UserName FROM MSysGroups WHERE GroupName=@p0 ORDER BY UserName")
                For Each r As DataRow In Jet.JetSchema.Query(wg, sql, group).Rows
                    Items.Add(New User With {.Name = CStr(r(0)), .Catalog = cat})
                Next
            End Using
        End Sub
        Public Sub Append(ByVal item As Object, Optional ByVal password As String = "")
            Dim name As String = If(TypeOf item Is User, DirectCast(item, User).Name, CStr(item))
            Using wg As SqliteConnection = _cat.Workgroup()
                If _group Is Nothing Then
                    Jet.Workgroup.AddAccount(wg, name, password, False)
                    Jet.JetSchema.Exec(wg, "INSERT INTO MSysGroups VALUES('Users', @p0)", name)
                Else
                    If Jet.JetSchema.Query(wg, "SELECT 1 FROM MSysAccounts WHERE Name=@p0 AND FGroup=0", name).Rows.Count = 0 Then Throw Jet.JetSchema.Fail("Der Benutzer '" & name & "' ist nicht vorhanden.")
                    Jet.JetSchema.Exec(wg, "INSERT OR IGNORE INTO MSysGroups VALUES(@p0, @p1)", _group, name)
                End If
            End Using
        End Sub
    End Class

    Public Class Groups
        Inherits Jet.NamedList(Of Group)
        Private ReadOnly _cat As Catalog
        Friend Sub New(ByVal cat As Catalog)
            _cat = cat
            Using wg As SqliteConnection = cat.Workgroup()
                For Each r As DataRow In Jet.JetSchema.Query(wg, "SELECT Name FROM MSysAccounts WHERE FGroup=1 ORDER BY Name").Rows
                    Items.Add(New Group With {.Name = CStr(r(0)), .Catalog = cat})
                Next
            End Using
        End Sub
        Public Sub Append(ByVal item As Object)
            Using wg As SqliteConnection = _cat.Workgroup()
                Jet.Workgroup.AddAccount(wg, If(TypeOf item Is Group, DirectCast(item, Group).Name, CStr(item)), "", True)
            End Using
        End Sub
    End Class

End Namespace

Namespace Jet

    ' A list with ADO's access by position or by name.
    Public MustInherit Class NamedList(Of T)
        Implements IEnumerable
        Protected ReadOnly Items As New List(Of T)
        ' Adds an item that is already in the database (or, for ADODB, read from it).
        Friend Sub Load(ByVal item As T)
            Items.Add(item)
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Items.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Object) As T
            Get
                If TypeOf index Is String Then
                    For Each x As T In Items
                        If String.Equals(CObj(x).Name, CStr(index), StringComparison.OrdinalIgnoreCase) Then Return x
                    Next
                ElseIf index IsNot Nothing AndAlso CInt(index) >= 0 AndAlso CInt(index) < Items.Count Then
                    Return Items(CInt(index))
                End If
                Throw JetSchema.Fail("Das Objekt ist in der Auflistung entsprechend dem angeforderten Namen oder dem angeforderten Ordinalverweis nicht vorhanden.")
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Items.GetEnumerator()
        End Function
    End Class

    ' The workgroup file (Jet OLEDB:System Database): accounts with Admin, Admins and Users from the start.
    Public Module Workgroup
        ' Jet's default when the connection names none (the registry's SystemDB of an Access installation).
        Public DefaultPath As String = "C:\Dokumente und Einstellungen\Administrator\Anwendungsdaten\Microsoft\Access\SYSTEM.MDW"

        Public Function Open(ByVal systemDatabase As String) As SqliteConnection
            Dim path As String = JetFile.MapPath(If(String.IsNullOrEmpty(systemDatabase), DefaultPath, systemDatabase))
            Dim isNew As Boolean = Not IO.File.Exists(path)
            If isNew AndAlso IO.Path.GetDirectoryName(path) <> "" Then IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
            Dim wg As New SqliteConnection("Data Source=" & path)
            wg.Open()
            If isNew Then
                JetSchema.Exec(wg, "CREATE TABLE MSysAccounts(Name TEXT PRIMARY KEY COLLATE NOCASE, Password TEXT, FGroup INTEGER)")
                JetSchema.Exec(wg, "CREATE TABLE MSysGroups(GroupName TEXT COLLATE NOCASE, UserName TEXT COLLATE NOCASE, PRIMARY KEY(GroupName, UserName))")
                AddAccount(wg, "Admins", "", True)
                AddAccount(wg, "Users", "", True)
                AddAccount(wg, "Admin", "", False)
                JetSchema.Exec(wg, "INSERT INTO MSysGroups VALUES('Admins','Admin'),('Users','Admin')")
            End If
            Return wg
        End Function

        Friend Sub AddAccount(ByVal wg As SqliteConnection, ByVal name As String, ByVal password As String, ByVal isGroup As Boolean)
            If JetSchema.Query(wg, "SELECT 1 FROM MSysAccounts WHERE Name=@p0", name).Rows.Count > 0 Then Throw JetSchema.Fail("Das Konto '" & name & "' ist bereits vorhanden.")
            JetSchema.Exec(wg, "INSERT INTO MSysAccounts VALUES(@p0, @p1, @p2)", name, If(password, ""), If(isGroup, 1, 0))
        End Sub
    End Module

    Friend Class ColDef
        Public Name, Decl, Dflt As String
        Public NotNull, AutoInc As Boolean

        Public Function ToColumn(ByVal cat As ADOX.Catalog, ByVal table As String) As ADOX.Column
            Dim m As Match = Regex.Match(Decl, "^\s*([A-Za-z]+)\s*(\(\s*(\d+))?")
            Dim c As New ADOX.Column With {.Name = Name, .Type = JetSchema.TypeOfDecl(m.Groups(1).Value), .ParentCatalog = cat}
            If m.Groups(3).Success Then c.DefinedSize = CInt(m.Groups(3).Value)
            c.Properties("Nullable").Value = Not NotNull
            c.Properties("Autoincrement").Value = AutoInc
            c.Properties("Default").Value = Dflt
            c.Properties("Jet OLEDB:AutoGenerate").Value = Dflt IsNot Nothing AndAlso Dflt.Contains("randomblob")
            c.Properties("Description").Value = If(JetSchema.GetProp(cat.Cn, table, Name, "Description"), "")
            Return c
        End Function
    End Class

    Friend Class FkDef
        Public Name, RefTable As String
        Public Cols As New List(Of String), RefCols As New List(Of String)
        Public Rule As ADOX.RuleEnum
    End Class

    ' A table's definition read from SQLite; Save rebuilds the table with it and keeps rows and indexes.
    Friend Class TableDef
        Public Name As String
        Public Cols As New List(Of ColDef)
        Public PkName As String = "PrimaryKey"
        Public PkCols As New List(Of String)
        Public Fks As New List(Of FkDef)
        Private Shared ReadOnly Rules() As String = {"NO ACTION", "CASCADE", "SET NULL", "SET DEFAULT"}

        Public Shared Function Load(ByVal cn As SqliteConnection, ByVal name As String) As TableDef
            Dim d As New TableDef With {.Name = name}
            Dim sql As String = CStr(JetSchema.Scalar(cn, "SELECT sql FROM sqlite_master WHERE type='table' AND name=@p0 COLLATE NOCASE", name))
            If sql Is Nothing Then Return d
            Dim pk As New SortedList(Of Long, String)
            For Each r As DataRow In JetSchema.Query(cn, "PRAGMA table_info(" & JetSchema.Q(name) & ")").Rows
                d.Cols.Add(New ColDef With {.Name = CStr(r("name")), .Decl = CStr(r("type")), .NotNull = CLng(r("notnull")) = 1, .Dflt = If(IsDBNull(r("dflt_value")), Nothing, CStr(r("dflt_value")))})
                If CLng(r("pk")) > 0 Then pk.Add(CLng(r("pk")), CStr(r("name")))
            Next
            d.PkCols.AddRange(pk.Values)
            If d.PkCols.Count = 1 AndAlso sql.ToUpper().Contains("AUTOINCREMENT") Then d.Find(d.PkCols(0)).AutoInc = True
            Dim m As Match = Regex.Match(sql, "CONSTRAINT\s+""([^""]+)""\s+PRIMARY\s+KEY", RegexOptions.IgnoreCase)
            If m.Success Then d.PkName = m.Groups(1).Value
            Dim fk As FkDef = Nothing
            For Each r As DataRow In JetSchema.Query(cn, "PRAGMA foreign_key_list(" & JetSchema.Q(name) & ")").Rows
                If CLng(r("seq")) = 0 Then
                    fk = New FkDef With {.RefTable = CStr(r("table")), .Rule = CType(Math.Max(0, Array.IndexOf(Rules, CStr(r("on_delete")))), ADOX.RuleEnum)}
                    m = Regex.Match(sql, "CONSTRAINT\s+""([^""]+)""\s+FOREIGN\s+KEY\s*\(\s*""" & Regex.Escape(CStr(r("from"))) & """", RegexOptions.IgnoreCase)
                    fk.Name = If(m.Success, m.Groups(1).Value, fk.RefTable & name)
                    d.Fks.Insert(0, fk)
                End If
                fk.Cols.Add(CStr(r("from")))
                fk.RefCols.Add(If(IsDBNull(r("to")), "", CStr(r("to"))))
            Next
            Return d
        End Function

        Public Function Find(ByVal col As String) As ColDef
            Return Cols.Find(Function(c) String.Equals(c.Name, col, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Sub AddColumn(ByVal c As ADOX.Column)
            Dim d As New ColDef With {.Name = c.Name, .Decl = JetSchema.DeclOfType(c.Type, c.DefinedSize), .NotNull = Not CBool(c.Properties("Nullable").Value), .AutoInc = CBool(c.Properties("Autoincrement").Value)}
            If c.Type = ADOX.DataTypeEnum.adGUID AndAlso CBool(c.Properties("Jet OLEDB:AutoGenerate").Value) Then
                d.Dflt = "('{' || upper(hex(randomblob(4)) || '-' || hex(randomblob(2)) || '-' || hex(randomblob(2)) || '-' || hex(randomblob(2)) || '-' || hex(randomblob(6))) || '}')"
            End If
            ' Jet allows a counter field that is not the primary key. This stub always makes it
            ' the key, and refuses it on a table that already has one.
            If d.AutoInc Then
                ' SQLite numbers only an INTEGER PRIMARY KEY, so a counter field is the table's primary key.
                If PkCols.Count > 0 Then Throw JetSchema.Fail("Die Tabelle '" & Name & "' hat bereits einen Primärschlüssel; der Stand-in legt ein Zählerfeld nur als Primärschlüssel an.")
                d.Decl = "INTEGER"
                PkCols.Add(c.Name)
            End If
            Cols.Add(d)
        End Sub

        Public Sub SetPrimaryKey(ByVal name As String, ByVal cols As List(Of String))
            If PkCols.Count > 0 AndAlso Not (PkCols.Count = cols.Count AndAlso Find(cols(0)).AutoInc) Then Throw JetSchema.Fail("Primärschlüssel ist bereits vorhanden.")
            For Each c As String In cols
                If Find(c) Is Nothing Then Throw JetSchema.Fail("Das Feld '" & c & "' ist nicht in der Tabelle '" & Me.Name & "' vorhanden.")
            Next
            PkName = name
            PkCols = cols
        End Sub

        Public Function ToSql(ByVal table As String) As String
            Dim parts As New List(Of String)
            Dim inline As Boolean = PkCols.Count = 1 AndAlso Find(PkCols(0)).AutoInc
            For Each c As ColDef In Cols
                Dim s As String = JetSchema.Q(c.Name) & " " & c.Decl
                If c.NotNull Then s &= " NOT NULL"
                If inline AndAlso c.AutoInc Then s &= " CONSTRAINT " & JetSchema.Q(PkName) & " PRIMARY KEY AUTOINCREMENT"
                If c.Dflt IsNot Nothing Then s &= " DEFAULT " & c.Dflt
                parts.Add(s)
            Next
            If PkCols.Count > 0 AndAlso Not inline Then parts.Add("CONSTRAINT " & JetSchema.Q(PkName) & " PRIMARY KEY (" & JetSchema.QList(PkCols) & ")")
            For Each f As FkDef In Fks
                parts.Add("CONSTRAINT " & JetSchema.Q(f.Name) & " FOREIGN KEY (" & JetSchema.QList(f.Cols) & ") REFERENCES " & JetSchema.Q(f.RefTable) & " (" & JetSchema.QList(f.RefCols) & ") ON DELETE " & Rules(f.Rule))
            Next
            Return "CREATE TABLE " & JetSchema.Q(table) & " (" & String.Join(", ", parts) & ")"
        End Function

        Public Sub Save(ByVal cn As SqliteConnection)
            Dim old As TableDef = Load(cn, Name)
            Dim common As New List(Of String)
            For Each c As ColDef In old.Cols
                If Find(c.Name) IsNot Nothing Then common.Add(c.Name)
            Next
            Dim indexes As DataTable = JetSchema.Query(cn, "SELECT sql FROM sqlite_master WHERE type='index' AND tbl_name=@p0 AND sql IS NOT NULL", Name)
            JetSchema.Exec(cn, "PRAGMA foreign_keys=OFF")
            JetSchema.Exec(cn, "PRAGMA legacy_alter_table=ON")
            JetSchema.Exec(cn, "BEGIN")
            Try
                JetSchema.Exec(cn, ToSql("Jet~Neu"))
                JetSchema.Exec(cn, "INSERT INTO ""Jet~Neu"" (" & JetSchema.QList(common) & ") SELECT " & JetSchema.QList(common) & " FROM " & JetSchema.Q(Name))
                JetSchema.Exec(cn, "DROP TABLE " & JetSchema.Q(Name))
                JetSchema.Exec(cn, "ALTER TABLE ""Jet~Neu"" RENAME TO " & JetSchema.Q(Name))
                For Each r As DataRow In indexes.Rows
                    JetSchema.Exec(cn, CStr(r(0)))
                Next
                If JetSchema.Query(cn, "PRAGMA foreign_key_check(" & JetSchema.Q(Name) & ")").Rows.Count > 0 Then
                    Throw JetSchema.Fail("Die Beziehung kann nicht erstellt werden: Daten in der Tabelle '" & Name & "' verletzen die referentielle Integrität.")
                End If
                JetSchema.Touch(cn, Name, False)
                JetSchema.Exec(cn, "COMMIT")
            Catch
                JetSchema.Exec(cn, "ROLLBACK")
                Throw
            Finally
                JetSchema.Exec(cn, "PRAGMA legacy_alter_table=OFF")
                JetSchema.Exec(cn, "PRAGMA foreign_keys=ON")
            End Try
        End Sub
    End Class

    Public Module JetSchema
        ' Jet's data types, the first name of each is the one the stand-in writes.
        Private ReadOnly Types As Object(,) = {
            {ADOX.DataTypeEnum.adVarWChar, "VARCHAR,TEXT,CHAR,NVARCHAR,STRING", "System.String"},
            {ADOX.DataTypeEnum.adLongVarWChar, "MEMO,LONGTEXT,NOTE,CLOB", "System.String"},
            {ADOX.DataTypeEnum.adInteger, "INTEGER,INT,LONG,COUNTER,AUTOINCREMENT", "System.Int32"},
            {ADOX.DataTypeEnum.adSmallInt, "SMALLINT,SHORT", "System.Int16"},
            {ADOX.DataTypeEnum.adUnsignedTinyInt, "BYTE,TINYINT", "System.Byte"},
            {ADOX.DataTypeEnum.adBoolean, "BIT,BOOLEAN,YESNO,LOGICAL", "System.Boolean"},
            {ADOX.DataTypeEnum.adCurrency, "CURRENCY,MONEY", "System.Decimal"},
            {ADOX.DataTypeEnum.adDate, "DATETIME,DATE,TIME,TIMESTAMP", "System.DateTime"},
            {ADOX.DataTypeEnum.adDouble, "DOUBLE,REAL,FLOAT,NUMBER", "System.Double"},
            {ADOX.DataTypeEnum.adSingle, "SINGLE", "System.Single"},
            {ADOX.DataTypeEnum.adNumeric, "DECIMAL,NUMERIC", "System.Decimal"},
            {ADOX.DataTypeEnum.adGUID, "GUID,UNIQUEIDENTIFIER", "System.Guid"},
            {ADOX.DataTypeEnum.adVarBinary, "VARBINARY,BINARY", "System.Byte[]"},
            {ADOX.DataTypeEnum.adLongVarBinary, "LONGBINARY,BLOB,IMAGE,OLEOBJECT", "System.Byte[]"}}
        Friend Const TableRights As Integer = ADOX.RightsEnum.adRightRead Or ADOX.RightsEnum.adRightUpdate Or ADOX.RightsEnum.adRightInsert Or ADOX.RightsEnum.adRightDelete Or ADOX.RightsEnum.adRightReadDesign Or ADOX.RightsEnum.adRightWriteDesign Or ADOX.RightsEnum.adRightDrop Or ADOX.RightsEnum.adRightReadPermissions Or ADOX.RightsEnum.adRightWritePermissions Or ADOX.RightsEnum.adRightWriteOwner

        ''' <summary>
        ''' Every error raised here is a COMException with HRESULT E_FAIL. ADO and ADOX raise
        ''' specific numbers, such as 3265 when a collection has no item of the given name or
        ''' ordinal.
        ''' </summary>
        Friend Function Fail(ByVal message As String) As Exception
            Return New Runtime.InteropServices.COMException(message, &H80004005)
        End Function

        Friend Function Q(ByVal name As String) As String
            Return """" & name.Replace("""", """""") & """"
        End Function
        Friend Function QList(ByVal names As List(Of String)) As String
            Return String.Join(", ", names.ConvertAll(AddressOf Q))
        End Function

        Private Function Cmd(ByVal cn As SqliteConnection, ByVal sql As String, ByVal args() As Object) As SqliteCommand
            Dim c As New SqliteCommand(sql, cn)
            For i As Integer = 0 To If(args Is Nothing, -1, args.Length - 1)
                c.Parameters.AddWithValue("@p" & i, args(i))
            Next
            Return c
        End Function
        Friend Function Exec(ByVal cn As SqliteConnection, ByVal sql As String, ByVal ParamArray args() As Object) As Integer
            Using c As SqliteCommand = Cmd(cn, sql, args)
                Return c.ExecuteNonQuery()
            End Using
        End Function
        Friend Function Scalar(ByVal cn As SqliteConnection, ByVal sql As String, ByVal ParamArray args() As Object) As Object
            Using c As SqliteCommand = Cmd(cn, sql, args)
                Dim v As Object = c.ExecuteScalar()
                Return If(IsDBNull(v), Nothing, v)
            End Using
        End Function
        Friend Function Query(ByVal cn As SqliteConnection, ByVal sql As String, ByVal ParamArray args() As Object) As DataTable
            Dim t As New DataTable
            Using c As SqliteCommand = Cmd(cn, sql, args), r As SqliteDataReader = c.ExecuteReader()
                For i As Integer = 0 To r.FieldCount - 1
                    t.Columns.Add(r.GetName(i), GetType(Object))
                Next
                While r.Read()
                    Dim v(r.FieldCount - 1) As Object
                    For i As Integer = 0 To r.FieldCount - 1
                        v(i) = r.GetValue(i)
                    Next
                    t.Rows.Add(v)
                End While
            End Using
            Return t
        End Function

        Public Sub EnsureMeta(ByVal cn As SqliteConnection)
            Exec(cn, "CREATE TABLE IF NOT EXISTS MSysProperties(ObjectName TEXT COLLATE NOCASE, ColumnName TEXT COLLATE NOCASE, Name TEXT COLLATE NOCASE, Value TEXT, PRIMARY KEY(ObjectName, ColumnName, Name))")
        End Sub
        Friend Function GetProp(ByVal cn As SqliteConnection, ByVal obj As String, ByVal col As String, ByVal name As String) As String
            If Scalar(cn, "SELECT 1 FROM sqlite_master WHERE name='MSysProperties'") Is Nothing Then Return Nothing
            Return CStr(Scalar(cn, "SELECT Value FROM MSysProperties WHERE ObjectName=@p0 AND ColumnName=@p1 AND Name=@p2", obj, col, name))
        End Function
        Friend Sub SetProp(ByVal cn As SqliteConnection, ByVal obj As String, ByVal col As String, ByVal name As String, ByVal value As String)
            EnsureMeta(cn)
            Exec(cn, "INSERT OR REPLACE INTO MSysProperties VALUES(@p0, @p1, @p2, @p3)", obj, col, name, value)
        End Sub
        ' Records the creation or change date of a table, view or procedure.
        Friend Sub Touch(ByVal cn As SqliteConnection, ByVal obj As String, ByVal created As Boolean)
            Dim now As String = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
            If created Then SetProp(cn, obj, "", "DateCreated", now)
            SetProp(cn, obj, "", "DateModified", now)
        End Sub
        Friend Function GetDate(ByVal cn As SqliteConnection, ByVal obj As String, ByVal name As String) As Object
            Dim v As String = GetProp(cn, obj, "", name)
            If v Is Nothing Then Return Nothing
            Return DateTime.ParseExact(v, "yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        End Function
        Friend Function Exists(ByVal cn As SqliteConnection, ByVal obj As String) As Boolean
            Return Scalar(cn, "SELECT 1 FROM sqlite_master WHERE name=@p0 COLLATE NOCASE AND type IN ('table','view')", obj) IsNot Nothing OrElse GetProp(cn, obj, "", "Procedure") IsNot Nothing
        End Function

        Friend Sub CreateIndex(ByVal cn As SqliteConnection, ByVal table As String, ByVal name As String, ByVal cols As List(Of String), ByVal unique As Boolean)
            Exec(cn, "CREATE " & If(unique, "UNIQUE ", "") & "INDEX " & Q(name) & " ON " & Q(table) & " (" & QList(cols) & ")")
            Touch(cn, table, False)
        End Sub

        ' The rights of every account on an object; Jet gives Admin, Admins and Users full rights on a new object.
        Friend Function Aces(ByVal cn As SqliteConnection, ByVal obj As String) As Dictionary(Of String, Integer)
            If Not Exists(cn, obj) Then Throw Fail("Das Objekt '" & obj & "' wurde nicht gefunden.")
            Dim d As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
            EnsureMeta(cn)
            For Each r As DataRow In Query(cn, "SELECT substr(Name, 5), Value FROM MSysProperties WHERE ObjectName=@p0 AND Name LIKE 'ACE:%'", obj).Rows
                d(CStr(r(0))) = CInt(r(1))
            Next
            If d.Count = 0 Then
                For Each a As String In {"Admin", "Admins", "Users"}
                    d(a) = TableRights
                Next
            End If
            Return d
        End Function

        ' A database with a password opens only with it (Jet OLEDB:Database Password).
        Public Sub CheckPassword(ByVal cn As SqliteConnection, ByVal connectionString As String)
            Dim pwd As String = GetProp(cn, "", "", "Jet OLEDB:Database Password")
            If pwd IsNot Nothing AndAlso pwd <> JetFile.GetValue(connectionString, "Jet OLEDB:Database Password") Then
                cn.Dispose()
                Throw Fail("Kein gültiges Kennwort.")
            End If
        End Sub

        ' OleDbConnection.GetSchema: the collections of Jet's OLE DB provider, filtered by the restrictions.
        Private ReadOnly Restrictions As String(,) = {{"Tables", "TABLE_CATALOG,TABLE_SCHEMA,TABLE_NAME,TABLE_TYPE", "3"},
            {"Columns", "TABLE_CATALOG,TABLE_SCHEMA,TABLE_NAME,COLUMN_NAME", "4"}, {"Procedures", "PROCEDURE_CATALOG,PROCEDURE_SCHEMA,PROCEDURE_NAME,PROCEDURE_TYPE", "3"},
            {"Views", "TABLE_CATALOG,TABLE_SCHEMA,TABLE_NAME", "3"}, {"Indexes", "TABLE_CATALOG,TABLE_SCHEMA,INDEX_NAME,TYPE,TABLE_NAME", "4"}}
        Private Const ReservedWords As String = "ADD ALL ALTER AND AS ASC BETWEEN BY COLUMN CONSTRAINT COUNTER CREATE CURRENCY DATABASE DELETE DESC DISTINCT DROP EXISTS FOREIGN FROM GROUP HAVING IN INDEX INNER INSERT INTO IS JOIN KEY LEFT LIKE NOT NULL ON OR ORDER PARAMETERS PIVOT PRIMARY PROCEDURE REFERENCES RIGHT SELECT SET TABLE TOP TRANSFORM UNION UNIQUE UPDATE VALUES VIEW WHERE"

        Private Function NewTable(ByVal columns As String) As DataTable
            Dim t As New DataTable
            For Each c As String In columns.Split(","c)
                t.Columns.Add(c, GetType(Object))
            Next
            Return t
        End Function

        Public Function GetSchema(ByVal cn As SqliteConnection, ByVal collectionName As String, ByVal restrictionValues() As String) As DataTable
            Dim t As DataTable
            Dim cat As New ADOX.Catalog(cn)
            Select Case If(collectionName, "").ToLowerInvariant()
                Case "metadatacollections"
                    t = NewTable("CollectionName,NumberOfRestrictions,NumberOfIdentifierParts")
                    For Each n As String In {"MetaDataCollections", "DataSourceInformation", "DataTypes", "Restrictions", "ReservedWords"}
                        t.Rows.Add(n, 0, 0)
                    Next
                    For i As Integer = 0 To Restrictions.GetLength(0) - 1
                        t.Rows.Add(Restrictions(i, 0), Restrictions(i, 1).Split(","c).Length, CInt(Restrictions(i, 2)))
                    Next
                Case "datasourceinformation"
                    t = NewTable("DataSourceProductName,DataSourceProductVersion,IdentifierCase,ParameterMarkerFormat,ParameterMarkerPattern,QuotedIdentifierPattern,StatementSeparatorPattern")
                    t.Rows.Add("MS Jet (Stand-in auf SQLite)", Scalar(cn, "SELECT sqlite_version()"), 1, "?", "\?", "(([^\[]|\]\])*)", ";")
                Case "datatypes"
                    t = NewTable("TypeName,ProviderDbType,DataType,IsAutoIncrementable")
                    For i As Integer = 0 To Types.GetLength(0) - 1
                        t.Rows.Add(CStr(Types(i, 1)).Split(","c)(0), CInt(Types(i, 0)), CStr(Types(i, 2)), CInt(Types(i, 0)) = ADOX.DataTypeEnum.adInteger)
                    Next
                Case "restrictions"
                    t = NewTable("CollectionName,RestrictionName,RestrictionDefault,RestrictionNumber")
                    For i As Integer = 0 To Restrictions.GetLength(0) - 1
                        Dim names() As String = Restrictions(i, 1).Split(","c)
                        For k As Integer = 0 To names.Length - 1
                            t.Rows.Add(Restrictions(i, 0), names(k), DBNull.Value, k + 1)
                        Next
                    Next
                Case "reservedwords"
                    t = NewTable("ReservedWord")
                    For Each w As String In ReservedWords.Split(" "c)
                        t.Rows.Add(w)
                    Next
                Case "tables"
                    t = NewTable("TABLE_CATALOG,TABLE_SCHEMA,TABLE_NAME,TABLE_TYPE,DESCRIPTION,DATE_CREATED,DATE_MODIFIED")
                    For Each x As ADOX.Table In cat.Tables
                        t.Rows.Add(DBNull.Value, DBNull.Value, x.Name, x.Type, GetProp(cn, x.Name, "", "Description"), x.DateCreated, x.DateModified)
                    Next
                    For Each v As ADOX.View In cat.Views
                        t.Rows.Add(DBNull.Value, DBNull.Value, v.Name, "VIEW", DBNull.Value, v.DateCreated, v.DateModified)
                    Next
                Case "columns"
                    t = NewTable("TABLE_CATALOG,TABLE_SCHEMA,TABLE_NAME,COLUMN_NAME,ORDINAL_POSITION,COLUMN_HASDEFAULT,COLUMN_DEFAULT,IS_NULLABLE,DATA_TYPE,CHARACTER_MAXIMUM_LENGTH,DESCRIPTION")
                    For Each x As ADOX.Table In cat.Tables
                        Dim pos As Integer = 0
                        For Each c As ADOX.Column In x.Columns
                            pos += 1
                            ' DATA_TYPE here is the ADOX type number, such as 202 for text. The
                            ' Jet OLE DB provider reports the OLE DB type instead, which is 130
                            ' for text.
                            t.Rows.Add(DBNull.Value, DBNull.Value, x.Name, c.Name, pos, c.Properties("Default").Value IsNot Nothing, c.Properties("Default").Value, c.Properties("Nullable").Value, CInt(c.Type), If(c.DefinedSize > 0, CObj(c.DefinedSize), DBNull.Value), c.Properties("Description").Value)
                        Next
                    Next
                Case "procedures"
                    t = NewTable("PROCEDURE_CATALOG,PROCEDURE_SCHEMA,PROCEDURE_NAME,PROCEDURE_TYPE,PROCEDURE_DEFINITION,DATE_CREATED,DATE_MODIFIED")
                    For Each p As ADOX.Procedure In cat.Procedures
                        t.Rows.Add(DBNull.Value, DBNull.Value, p.Name, 2, p.Sql, p.DateCreated, p.DateModified)
                    Next
                Case "views"
                    t = NewTable("TABLE_CATALOG,TABLE_SCHEMA,TABLE_NAME,VIEW_DEFINITION,DATE_CREATED,DATE_MODIFIED")
                    For Each v As ADOX.View In cat.Views
                        t.Rows.Add(DBNull.Value, DBNull.Value, v.Name, v.Sql, v.DateCreated, v.DateModified)
                    Next
                Case "indexes"
                    t = NewTable("TABLE_CATALOG,TABLE_SCHEMA,TABLE_NAME,INDEX_NAME,PRIMARY_KEY,UNIQUE,TYPE,ORDINAL_POSITION,COLUMN_NAME")
                    For Each x As ADOX.Table In cat.Tables
                        For Each ix As ADOX.Index In x.Indexes
                            For k As Integer = 0 To ix.Columns.Count - 1
                                t.Rows.Add(DBNull.Value, DBNull.Value, x.Name, ix.Name, ix.PrimaryKey, ix.Unique, 1, k + 1, ix.Columns(k).Name)
                            Next
                        Next
                    Next
                Case Else
                    Throw New ArgumentException("Die angeforderte Sammlung (" & collectionName & ") ist nicht definiert.")
            End Select
            ' Restriction k filters the collection's column of that name.
            For i As Integer = 0 To Restrictions.GetLength(0) - 1
                If String.Equals(Restrictions(i, 0), collectionName, StringComparison.OrdinalIgnoreCase) AndAlso restrictionValues IsNot Nothing Then
                    Dim names() As String = Restrictions(i, 1).Split(","c)
                    For k As Integer = 0 To Math.Min(names.Length, restrictionValues.Length) - 1
                        If restrictionValues(k) Is Nothing Then Continue For
                        For Each r As DataRow In t.Select()
                            If Not String.Equals(Convert.ToString(r(names(k))), restrictionValues(k), StringComparison.OrdinalIgnoreCase) Then t.Rows.Remove(r)
                        Next
                    Next
                End If
            Next
            t.TableName = collectionName
            Return t
        End Function

        Friend Function TypeOfDecl(ByVal name As String) As ADOX.DataTypeEnum
            For i As Integer = 0 To Types.GetLength(0) - 1
                If Array.IndexOf(CStr(Types(i, 1)).Split(","c), name.ToUpper()) >= 0 Then Return CType(Types(i, 0), ADOX.DataTypeEnum)
            Next
            Return ADOX.DataTypeEnum.adVarWChar
        End Function
        Friend Function DeclOfType(ByVal type As ADOX.DataTypeEnum, ByVal size As Integer) As String
            For i As Integer = 0 To Types.GetLength(0) - 1
                If CType(Types(i, 0), ADOX.DataTypeEnum) = type Then
                    Dim n As String = CStr(Types(i, 1)).Split(","c)(0)
                    Return If(type = ADOX.DataTypeEnum.adVarWChar, n & "(" & If(size > 0, size, 255) & ")", n)
                End If
            Next
            Throw Fail("Der Datentyp " & type.ToString() & " wird nicht unterstützt.")
        End Function
    End Module

End Namespace
