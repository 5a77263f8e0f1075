' Stand-in for DAO (Microsoft.Office.Interop.Access.Dao) on the Access database engine stand-in:
' tables are SQLite tables of the database file. An attachment field's files are rows of the system
' table MSysAttachments (owner = the row's rowid); an append-only memo field keeps the latest value
' in its column and every value saved in MSysColumnHistory; field properties (AppendOnly,
' TextFormat, ...) are rows of MSysProperties.
Imports Mono.Data.Sqlite
Imports Jet

Namespace Microsoft.Office.Interop.Access.Dao

    ''' <summary>
    ''' Imitates DAO over a SQLite connection. Opening a Database makes sure the attachment and
    ''' column-history system tables exist. TableDefs.Append turns a TableDef's fields into a CREATE
    ''' TABLE and stores each field's properties, and OpenRecordset gives a Recordset2 over the
    ''' table's rowids. Values assigned between AddNew or Edit and Update are buffered; Update
    ''' writes the row, logs values of append-only memo fields, and saves attachment rows that were
    ''' added before the parent row had an id.
    ''' </summary>
    Public Enum DataTypeEnum
        dbByte = 2
        dbLong = 4
        dbText = 10
        dbMemo = 12
        dbAttachment = 101
    End Enum

    Public Class DBEngine
        Public Function OpenDatabase(ByVal name As String) As Database
            Return New Database(JetFile.Open("Data Source=" & name))
        End Function
    End Class

    Public Class Database
        Friend ReadOnly Cn As SqliteConnection
        Private ReadOnly _tableDefs As TableDefs

        Friend Sub New(ByVal cn As SqliteConnection)
            Me.Cn = cn
            _tableDefs = New TableDefs(Me)
            JetSchema.EnsureMeta(cn)
            JetSchema.Exec(cn, "CREATE TABLE IF NOT EXISTS MSysAttachments(ObjectName TEXT COLLATE NOCASE, ColumnName TEXT COLLATE NOCASE, Owner INTEGER, FileName TEXT, FileType TEXT, FileData BLOB)")
            JetSchema.Exec(cn, "CREATE TABLE IF NOT EXISTS MSysColumnHistory(ObjectName TEXT COLLATE NOCASE, ColumnName TEXT COLLATE NOCASE, Owner INTEGER, Value TEXT, Datum TEXT)")
        End Sub

        Public ReadOnly Property TableDefs() As TableDefs
            Get
                Return _tableDefs
            End Get
        End Property

        Public Function CreateTableDef(ByVal name As String) As TableDef
            Return New TableDef With {.Name = name}
        End Function

        Public Function OpenRecordset(ByVal name As String) As Recordset
            If Not JetSchema.Exists(Cn, name) Then Throw JetSchema.Fail("Das Microsoft Access-Datenbankmodul findet die Eingabetabelle oder -abfrage '" & name & "' nicht.")
            Return New Recordset2(Me, name, Nothing)
        End Function

        Public Sub Close()
            Cn.Close()
        End Sub
    End Class

    Public Class TableDefs
        Private ReadOnly _db As Database

        Friend Sub New(ByVal db As Database)
            _db = db
        End Sub

        ' Creates the table with its fields; a name that exists is refused.
        Public Sub Append(ByVal tbl As TableDef)
            If JetSchema.Exists(_db.Cn, tbl.Name) Then Throw JetSchema.Fail("Tabelle '" & tbl.Name & "' ist bereits vorhanden.")
            Dim cols As New List(Of String)
            For Each f As Field In tbl.Fields
                cols.Add(JetSchema.Q(f.Name) & " " & Field.Decl(f.Type))
            Next
            JetSchema.Exec(_db.Cn, "CREATE TABLE " & JetSchema.Q(tbl.Name) & " (" & String.Join(", ", cols) & ")")
            For Each f As Field In tbl.Fields
                f.Bind(_db, tbl.Name)
            Next
        End Sub
    End Class

    Public Class TableDef
        Public Property Name() As String
        Private ReadOnly _fields As New Fields

        Public ReadOnly Property Fields() As Fields
            Get
                Return _fields
            End Get
        End Property

        Public Function CreateField(ByVal name As String, ByVal type As DataTypeEnum) As Field
            Return New Field2(name, type)
        End Function
    End Class

    Public Class Fields
        Implements IEnumerable
        Private ReadOnly _items As New List(Of Field)

        ''' <summary>
        ''' Only a name is accepted, compared case-insensitively; DAO also takes an ordinal index.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal name As String) As Field
            Get
                Dim f As Field = _items.Find(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
                If f Is Nothing Then Throw JetSchema.Fail("Element in dieser Auflistung nicht gefunden.")
                Return f
            End Get
        End Property

        Public Sub Append(ByVal fld As Field)
            _items.Add(fld)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    Public Class Field
        Public ReadOnly Property Name() As String
        Public ReadOnly Property Type() As DataTypeEnum
        Private ReadOnly _properties As Properties
        Private _db As Database
        Private _table As String
        Friend Owner As Recordset

        Friend Sub New(ByVal name As String, ByVal type As DataTypeEnum)
            Me.Name = name
            Me.Type = type
            _properties = New Properties(Me)
            If type = DataTypeEnum.dbMemo Then _properties.Add(New [Property]("AppendOnly", 1, False))
        End Sub

        Public ReadOnly Property Properties() As Properties
            Get
                Return _properties
            End Get
        End Property

        Public Function CreateProperty(ByVal name As String, ByVal type As Object, ByVal value As Object) As [Property]
            Return New [Property](name, type, value)
        End Function

        ' The value in the recordset's current record (an attachment field gives a Recordset2 of its files).
        Public Property Value() As Object
            Get
                If Owner Is Nothing Then Throw JetSchema.Fail("Ungültige Operation.")
                Return Owner.GetValue(Me)
            End Get
            Set(ByVal value As Object)
                If Owner Is Nothing Then Throw JetSchema.Fail("Ungültige Operation.")
                Owner.SetValue(Me, value)
            End Set
        End Property

        Friend ReadOnly Property AppendOnly() As Boolean
            Get
                Return Type = DataTypeEnum.dbMemo AndAlso CBool(_properties("AppendOnly").Value)
            End Get
        End Property

        ' The field belongs to a table of the database: its properties are stored from now on.
        Friend Sub Bind(ByVal db As Database, ByVal table As String)
            _db = db
            _table = table
            For Each p As [Property] In _properties
                Save(p)
            Next
        End Sub

        Friend Sub Save(ByVal p As [Property])
            If _db IsNot Nothing Then JetSchema.SetProp(_db.Cn, _table, Name, p.Name, Convert.ToString(p.Value, Globalization.CultureInfo.InvariantCulture))
        End Sub

        ' A field of an existing table, with its stored properties.
        Friend Shared Function Load(ByVal db As Database, ByVal table As String, ByVal name As String, ByVal declared As String) As Field
            Dim type As DataTypeEnum = DataTypeEnum.dbText
            For Each t As DataTypeEnum In {DataTypeEnum.dbLong, DataTypeEnum.dbMemo, DataTypeEnum.dbAttachment}
                If String.Equals(Decl(t), declared, StringComparison.OrdinalIgnoreCase) Then type = t
            Next
            Dim f As New Field2(name, type)
            For Each r As DataRow In JetSchema.Query(db.Cn, "SELECT Name, Value FROM MSysProperties WHERE ObjectName=@p0 AND ColumnName=@p1", table, name).Rows
                Dim p As [Property] = f._properties.Find(CStr(r(0)))
                If p Is Nothing Then
                    f._properties.Add(New [Property](CStr(r(0)), Nothing, r(1)))
                Else
                    p.SetStored(r(1))
                End If
            Next
            f._db = db
            f._table = table
            Return f
        End Function

        Friend Shared Function Decl(ByVal type As DataTypeEnum) As String
            Select Case type
                Case DataTypeEnum.dbLong : Return "INTEGER"
                Case DataTypeEnum.dbMemo : Return "LONGTEXT"
                Case DataTypeEnum.dbAttachment : Return "ATTACHMENT"
            End Select
            ' dbByte, like any type not listed, is declared VARCHAR(255) and reads back as dbText,
            ' whereas DAO keeps it a Byte field.
            Return "VARCHAR(255)"
        End Function
    End Class

    Public Class Field2
        Inherits Field

        Friend Sub New(ByVal name As String, ByVal type As DataTypeEnum)
            MyBase.New(name, type)
        End Sub

        ' Loads a file into the field; in an attachment's record also its name and type (extension).
        Public Sub LoadFromFile(ByVal fileName As String)
            Value = IO.File.ReadAllBytes(fileName)
            If Owner IsNot Nothing AndAlso Owner.HasField("FileName") Then
                Owner.Fields("FileName").Value = IO.Path.GetFileName(fileName)
                Owner.Fields("FileType").Value = IO.Path.GetExtension(fileName).TrimStart("."c)
            End If
        End Sub
    End Class

    Public Class Properties
        Implements IEnumerable
        Private ReadOnly _items As New List(Of [Property])
        Private ReadOnly _field As Field

        Friend Sub New(ByVal field As Field)
            _field = field
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As [Property]
            Get
                Dim p As [Property] = Find(name)
                If p Is Nothing Then Throw JetSchema.Fail("Eigenschaft nicht gefunden.")
                Return p
            End Get
        End Property

        Public Sub Append(ByVal prp As [Property])
            If Find(prp.Name) IsNot Nothing Then Throw JetSchema.Fail("Das Objekt ist bereits in der Auflistung vorhanden. Anfügen nicht möglich.")
            Add(prp)
            _field.Save(prp)
        End Sub

        Friend Sub Add(ByVal prp As [Property])
            prp.Owner = _field
            _items.Add(prp)
        End Sub

        Friend Function Find(ByVal name As String) As [Property]
            Return _items.Find(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    Public Class [Property]
        Public ReadOnly Property Name() As String
        Public ReadOnly Property Type() As Object
        Private _value As Object
        Friend Owner As Field

        Friend Sub New(ByVal name As String, ByVal type As Object, ByVal value As Object)
            Me.Name = name
            Me.Type = type
            _value = value
        End Sub

        Public Property Value() As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = value
                If Owner IsNot Nothing Then Owner.Save(Me)
            End Set
        End Property

        Friend Sub SetStored(ByVal value As Object)
            _value = value
        End Sub
    End Class

    ' The rows of a table (or of one row's attachments), with a current record.
    Public Class Recordset
        Private ReadOnly _db As Database
        Private ReadOnly _table As String
        Private ReadOnly _fields As New Fields
        Private ReadOnly _ids As New List(Of Long)
        Private _pos As Integer
        Private _mode As Integer ' 0 = none, 1 = AddNew, 2 = Edit
        Private _lastModified As Object
        Private ReadOnly _buffer As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly _newAttachments As New Dictionary(Of String, Recordset2)(StringComparer.OrdinalIgnoreCase)
        ' Attachments: the parent's table, field and row (Nothing until the new parent row is saved)
        Private ReadOnly _parent As Object()
        Private ReadOnly _pending As New List(Of Dictionary(Of String, Object))

        Friend Sub New(ByVal db As Database, ByVal table As String, ByVal parent As Object())
            _db = db
            _table = table
            _parent = parent
            For Each r As DataRow In JetSchema.Query(db.Cn, "PRAGMA table_info(" & JetSchema.Q(table) & ")").Rows
                Dim name As String = CStr(r("name"))
                If parent Is Nothing OrElse Array.IndexOf({"ObjectName", "ColumnName", "Owner"}, name) < 0 Then
                    Dim f As Field = Field.Load(db, table, name, CStr(r("type")))
                    f.Owner = Me
                    _fields.Append(f)
                End If
            Next
            If parent Is Nothing Then
                For Each r As DataRow In JetSchema.Query(db.Cn, "SELECT rowid FROM " & JetSchema.Q(table) & " ORDER BY rowid").Rows
                    _ids.Add(CLng(r(0)))
                Next
            ElseIf parent(2) IsNot Nothing Then
                For Each r As DataRow In JetSchema.Query(db.Cn, "SELECT rowid FROM MSysAttachments WHERE ObjectName=@p0 AND ColumnName=@p1 AND Owner=@p2 ORDER BY rowid", parent).Rows
                    _ids.Add(CLng(r(0)))
                Next
            End If
        End Sub

        Public ReadOnly Property Fields() As Fields
            Get
                Return _fields
            End Get
        End Property

        Public ReadOnly Property EOF() As Boolean
            Get
                Return _pos >= _ids.Count
            End Get
        End Property

        ' A bookmark is the row's rowid; LastModified is that of the record last added or edited.
        Public ReadOnly Property LastModified() As Object
            Get
                Return _lastModified
            End Get
        End Property

        ''' <summary>
        ''' The bookmark here is the rowid as a Long; in DAO it is a byte array.
        ''' </summary>
        Public Property Bookmark() As Object
            Get
                If EOF Then Throw NoCurrentRecord()
                Return _ids(_pos)
            End Get
            Set(ByVal value As Object)
                Dim i As Integer = _ids.IndexOf(CLng(value))
                If i < 0 Then Throw JetSchema.Fail("Keine gültige Textmarke.")
                _pos = i
                _mode = 0
            End Set
        End Property

        Public Sub MoveFirst()
            If _ids.Count = 0 Then Throw NoCurrentRecord()
            _pos = 0
            _mode = 0
        End Sub

        Public Sub MoveNext()
            If EOF Then Throw NoCurrentRecord()
            _pos += 1
            _mode = 0
        End Sub

        Public Sub AddNew()
            _mode = 1
            _buffer.Clear()
            _newAttachments.Clear()
        End Sub

        Public Sub Edit()
            If EOF Then Throw NoCurrentRecord()
            _mode = 2
            _buffer.Clear()
        End Sub

        ' Saves the new or edited record; an append-only memo field records each value it is given.
        Public Sub Update()
            If _mode = 0 Then Throw JetSchema.Fail("Update oder CancelUpdate ohne AddNew oder Edit.")
            Dim id As Long
            If _mode = 1 Then
                If _parent IsNot Nothing AndAlso _parent(2) Is Nothing Then
                    _pending.Add(New Dictionary(Of String, Object)(_buffer, StringComparer.OrdinalIgnoreCase))
                    _mode = 0
                    Return
                End If
                id = Insert(_buffer)
                _ids.Add(id)
            Else
                id = _ids(_pos)
                If _buffer.Count > 0 Then
                    Dim sets As New List(Of String), args As New List(Of Object)
                    For Each kv As KeyValuePair(Of String, Object) In _buffer
                        args.Add(kv.Value)
                        sets.Add(JetSchema.Q(kv.Key) & "=@p" & (args.Count - 1))
                    Next
                    args.Add(id)
                    JetSchema.Exec(_db.Cn, "UPDATE " & JetSchema.Q(_table) & " SET " & String.Join(", ", sets) & " WHERE rowid=@p" & (args.Count - 1), args.ToArray())
                End If
            End If
            For Each kv As KeyValuePair(Of String, Object) In _buffer
                If _fields(kv.Key).AppendOnly Then
                    JetSchema.Exec(_db.Cn, "INSERT INTO MSysColumnHistory VALUES(@p0, @p1, @p2, @p3, @p4)", _table, _fields(kv.Key).Name, id, kv.Value, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"))
                End If
            Next
            For Each child As Recordset2 In _newAttachments.Values
                child.SaveFor(id)
            Next
            _newAttachments.Clear()
            _buffer.Clear()
            _mode = 0
            _lastModified = id
        End Sub

        Private Function Insert(ByVal values As Dictionary(Of String, Object)) As Long
            Dim cols As New List(Of String), args As New List(Of Object)
            If _parent IsNot Nothing Then
                cols.AddRange({"ObjectName", "ColumnName", "Owner"})
                args.AddRange(_parent)
            End If
            For Each kv As KeyValuePair(Of String, Object) In values
                cols.Add(kv.Key)
                args.Add(kv.Value)
            Next
            Dim ps As New List(Of String)
            For i As Integer = 0 To args.Count - 1
                ps.Add("@p" & i)
            Next
            JetSchema.Exec(_db.Cn, "INSERT INTO " & JetSchema.Q(_table) & _
                If(cols.Count = 0, " DEFAULT VALUES", " (" & JetSchema.QList(cols) & ") VALUES (" & String.Join(", ", ps) & ")"), args.ToArray())
            Return CLng(JetSchema.Scalar(_db.Cn, "SELECT last_insert_rowid()"))
        End Function

        ' The new parent row is saved: its attachments added before are saved with it.
        Friend Sub SaveFor(ByVal owner As Long)
            _parent(2) = owner
            For Each values As Dictionary(Of String, Object) In _pending
                _ids.Add(Insert(values))
            Next
            _pending.Clear()
        End Sub

        Friend Function HasField(ByVal name As String) As Boolean
            For Each f As Field In _fields
                If String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase) Then Return True
            Next
            Return False
        End Function

        Friend Function GetValue(ByVal f As Field) As Object
            If _buffer.ContainsKey(f.Name) Then Return _buffer(f.Name)
            If f.Type = DataTypeEnum.dbAttachment Then
                If _mode = 1 Then
                    If Not _newAttachments.ContainsKey(f.Name) Then _newAttachments(f.Name) = New Recordset2(_db, _table, New Object() {_table, f.Name, Nothing})
                    Return _newAttachments(f.Name)
                End If
                If EOF Then Throw NoCurrentRecord()
                Return New Recordset2(_db, _table, New Object() {_table, f.Name, _ids(_pos)})
            End If
            If _mode = 1 Then Return DBNull.Value
            If EOF Then Throw NoCurrentRecord()
            Dim v As Object = JetSchema.Scalar(_db.Cn, "SELECT " & JetSchema.Q(f.Name) & " FROM " & JetSchema.Q(_table) & " WHERE rowid=@p0", _ids(_pos))
            If v Is Nothing Then Return DBNull.Value
            If f.Type = DataTypeEnum.dbLong Then Return CInt(v)
            Return v
        End Function

        Friend Sub SetValue(ByVal f As Field, ByVal value As Object)
            If _mode = 0 Then Throw JetSchema.Fail("Update oder CancelUpdate ohne AddNew oder Edit.")
            If f.Type = DataTypeEnum.dbAttachment Then Throw JetSchema.Fail("Ungültige Operation.")
            _buffer(f.Name) = value
        End Sub

        Private Shared Function NoCurrentRecord() As Exception
            Return JetSchema.Fail("Kein aktueller Datensatz.")
        End Function
    End Class

    Public Class Recordset2
        Inherits Recordset

        Friend Sub New(ByVal db As Database, ByVal table As String, ByVal parent As Object())
            ' An attachment's recordset gets only the FileName, FileType and FileData columns of
            ' MSysAttachments, while DAO's attachment recordset also has FileFlags, FileTimeStamp
            ' and FileURL.
            MyBase.New(db, If(parent Is Nothing, table, "MSysAttachments"), parent)
        End Sub
    End Class

End Namespace
