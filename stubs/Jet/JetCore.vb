' Stand-in for the Access database engine (Jet/ACE): the core that every stand-in class of
' stubs/Jet (OleDb, ADOX, ADODB, JRO, DAO) shares. One SQLite file per Data Source path.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Jet

    Public Module JetFile

        ' Maps a Jet path the way Mono does under MONO_IOMAP=all: "c:\x.mdb" -> "c:/x.mdb",
        ' relative to the working folder.
        Public Function MapPath(ByVal dataSource As String) As String
            Dim parts() As String = dataSource.Trim().Trim(""""c).Replace("\"c, "/"c).Split("/"c)
            ' As MONO_IOMAP=all does, a folder or file that exists in another case ("C:" for "c:") is taken.
            Dim dir As String = If(parts(0) = "", "/", ".")
            For i As Integer = 0 To parts.Length - 1
                If parts(i) <> "" AndAlso IO.Directory.Exists(dir) Then
                    Dim names() As String = Array.ConvertAll(IO.Directory.GetFileSystemEntries(dir), AddressOf IO.Path.GetFileName)
                    Dim k As Integer = Array.FindIndex(names, Function(n) String.Equals(n, parts(i), StringComparison.OrdinalIgnoreCase))
                    If Array.IndexOf(names, parts(i)) < 0 AndAlso k >= 0 Then parts(i) = names(k)
                End If
                If parts(i) <> "" Then dir = IO.Path.Combine(dir, parts(i))
            Next
            Return String.Join("/", parts)
        End Function

        ' Reads one key ("Data Source", "Jet OLEDB:Database Password", ...) of a connection string.
        Public Function GetValue(ByVal connectionString As String, ByVal key As String) As String
            For Each part As String In connectionString.Split(";"c)
                Dim i As Integer = part.IndexOf("="c)
                If i > 0 AndAlso String.Equals(part.Substring(0, i).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    Return part.Substring(i + 1).Trim()
                End If
            Next
            Return Nothing
        End Function

        ' Opens the SQLite file that the connection string's Data Source names.
        Public Function Open(ByVal connectionString As String) As SqliteConnection
            Dim path As String = MapPath(GetValue(connectionString, "Data Source"))
            If Not IO.File.Exists(path) Then
                Throw New IO.FileNotFoundException("Die Datei '" & path & "' wurde nicht gefunden.", path)
            End If
            If Not functionsRegistered Then
                SqliteFunction.RegisterFunction(GetType(JetDateDiff))
                SqliteFunction.RegisterFunction(GetType(JetNow))
                functionsRegistered = True
            End If
            Dim cn As New SqliteConnection("Data Source=" & path)
            cn.Open()
            JetSchema.CheckPassword(cn, connectionString)
            ' Jet keeps the relations' rules (ON DELETE CASCADE).
            JetSchema.Exec(cn, "PRAGMA foreign_keys=ON")
            Return cn
        End Function

        Private functionsRegistered As Boolean

        ' Jet SQL -> SQLite: the bare function Now becomes Now() (DateDiff and Now are SQLite functions below).
        Public Function TranslateSql(ByVal sql As String) As String
            Return Regex.Replace(sql, "(?<![\[\.'""\w])\bNow\b(?!\s*[\(\]])", "Now()", RegexOptions.IgnoreCase)
        End Function

        ' Runs the command's Jet SQL. TRANSFORM <aggregate> SELECT ... GROUP BY ... PIVOT <expression> [IN (...)]
        ' gives the row headings and one column for each pivot value (sorted, or in the IN list's order);
        ' a combination without rows stays Null.
        Public Function ExecuteReader(ByVal cmd As SqliteCommand, ByVal behavior As CommandBehavior) As Common.DbDataReader
            Dim sql As String = TranslateSql(cmd.CommandText)
            Dim m As Match = Regex.Match(sql, "^\s*TRANSFORM\s+(?<agg>.+?)\s+(?<sel>SELECT\s.+?)\s+PIVOT\s+(?<piv>.+?)(?:\s+IN\s*\((?<in>.*)\))?[\s;]*$", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            If Not m.Success Then
                cmd.CommandText = sql
                Return cmd.ExecuteReader(behavior)
            End If
            Dim g As Match = Regex.Match(m.Groups("sel").Value, "^(?<head>.+?)\s+FROM\s+(?<from>.+?)\s+GROUP\s+BY\s+(?<grp>.+?)(?<tail>\s+(?:HAVING|ORDER\s+BY)\s.*)?$", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            If Not g.Success Then Throw New InvalidOperationException("Eine TRANSFORM-Anweisung braucht eine SELECT-Anweisung mit GROUP BY.")
            Dim piv As String = m.Groups("piv").Value, grp As String = g.Groups("grp").Value, tail As String = g.Groups("tail").Value
            If Not Regex.IsMatch(tail, "ORDER\s+BY", RegexOptions.IgnoreCase) Then tail &= " ORDER BY " & grp
            cmd.CommandText = g.Groups("head").Value & ", (" & piv & ") AS [__Pivot], " & m.Groups("agg").Value & " AS [__Wert] FROM " & _
                g.Groups("from").Value & " GROUP BY " & grp & ", (" & piv & ")" & tail
            Dim rows As New List(Of Object())
            Dim result As New DataTable()
            Using rd As SqliteDataReader = cmd.ExecuteReader()
                For i As Integer = 0 To rd.FieldCount - 3
                    result.Columns.Add(rd.GetName(i))
                Next
                While rd.Read()
                    Dim values(rd.FieldCount - 1) As Object
                    rd.GetValues(values)
                    rows.Add(values)
                End While
            End Using
            Dim n As Integer = result.Columns.Count
            ' Pivot values: the IN list, else the distinct values sorted
            Dim pivots As New List(Of Object)
            If m.Groups("in").Success Then
                For Each v As String In m.Groups("in").Value.Split(","c)
                    pivots.Add(v.Trim().Trim("'"c, """"c))
                Next
            Else
                For Each r As Object() In rows
                    If Not pivots.Exists(Function(p) Object.Equals(p, r(n))) Then pivots.Add(r(n))
                Next
                pivots.Sort(Function(a, b) If(a Is DBNull.Value OrElse b Is DBNull.Value, If(b Is DBNull.Value, 1, 0) - If(a Is DBNull.Value, 1, 0), _
                    If(a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable, DirectCast(a, IComparable).CompareTo(b), String.Compare(a.ToString(), b.ToString()))))
            End If
            For Each p As Object In pivots
                result.Columns.Add(If(p Is DBNull.Value, "<>", p.ToString()))
            Next
            ' Column types from the values read
            For c As Integer = 0 To result.Columns.Count - 1
                Dim col As Integer = If(c < n, c, n + 1)
                Dim first As Object() = rows.Find(Function(r) r(col) IsNot DBNull.Value)
                result.Columns(c).DataType = If(first Is Nothing, GetType(String), first(col).GetType())
            Next
            Dim byKey As New Dictionary(Of String, DataRow)
            For Each r As Object() In rows
                Dim key As String = String.Join(ChrW(0), Array.ConvertAll(r, Function(v) v.ToString()), 0, n)
                Dim row As DataRow = Nothing
                If Not byKey.TryGetValue(key, row) Then
                    row = result.NewRow()
                    For i As Integer = 0 To n - 1
                        row(i) = r(i)
                    Next
                    result.Rows.Add(row)
                    byKey.Add(key, row)
                End If
                Dim k As Integer = pivots.FindIndex(Function(p) String.Equals(p.ToString(), r(n).ToString()))
                If k >= 0 Then row(n + k) = r(n + 1)
            Next
            If (behavior And CommandBehavior.CloseConnection) <> 0 Then cmd.Connection.Close()
            Return result.CreateDataReader()
        End Function

    End Module

    ' Jet's DateDiff(interval, date1, date2): the number of interval boundaries between the two dates
    ' ("yyyy" counts the difference of the years).
    <SqliteFunction(Name:="DateDiff", Arguments:=3, FuncType:=FunctionType.Scalar)> _
    Public Class JetDateDiff
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(1) Is Nothing OrElse args(1) Is DBNull.Value OrElse args(2) Is Nothing OrElse args(2) Is DBNull.Value Then Return DBNull.Value
            Dim d1 As DateTime = Convert.ToDateTime(args(1), Globalization.CultureInfo.InvariantCulture)
            Dim d2 As DateTime = Convert.ToDateTime(args(2), Globalization.CultureInfo.InvariantCulture)
            Select Case args(0).ToString().ToLowerInvariant()
                Case "yyyy" : Return d2.Year - d1.Year
                Case "q" : Return (d2.Year - d1.Year) * 4 + (d2.Month - 1) \ 3 - (d1.Month - 1) \ 3
                Case "m" : Return (d2.Year - d1.Year) * 12 + d2.Month - d1.Month
                Case "d", "y" : Return CLng((d2.Date - d1.Date).TotalDays)
                Case "h" : Return CLng((d2.Date.AddHours(d2.Hour) - d1.Date.AddHours(d1.Hour)).TotalHours)
                Case "n" : Return CLng((d2.Date.AddHours(d2.Hour).AddMinutes(d2.Minute) - d1.Date.AddHours(d1.Hour).AddMinutes(d1.Minute)).TotalMinutes)
                Case "s" : Return CLng((d2 - d1).TotalSeconds)
            End Select
            Throw New ArgumentException("Ungültiges Intervall für DateDiff: " & args(0).ToString())
        End Function
    End Class

    ' Jet's Now: the current date and time.
    <SqliteFunction(Name:="Now", Arguments:=0, FuncType:=FunctionType.Scalar)> _
    Public Class JetNow
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class

End Namespace
