' Stand-in for JRO (Microsoft Jet and Replication Objects) on the Access database engine stand-in:
' CompactDatabase copies the SQLite file compacted (VACUUM INTO) and gives the copy the destination's
' database password. "Jet OLEDB:Encrypt Database" is recorded in the copy; its bytes stay plain SQLite.
Imports Mono.Data.Sqlite

Namespace JRO

    Public Class JetEngineClass

        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
            Dim target As String = Jet.JetFile.MapPath(Jet.JetFile.GetValue(Destconnection, "Data Source"))
            If IO.File.Exists(target) Then Throw Jet.JetSchema.Fail("Datenbank existiert bereits.")
            Using cn As SqliteConnection = Jet.JetFile.Open(SourceConnection)
                Jet.JetSchema.Exec(cn, "VACUUM INTO @p0", target)
            End Using
            Using cn As New SqliteConnection("Data Source=" & target)
                cn.Open()
                Dim pwd As String = Jet.JetFile.GetValue(Destconnection, "Jet OLEDB:Database Password")
                Dim encrypt As String = Jet.JetFile.GetValue(Destconnection, "Jet OLEDB:Encrypt Database")
                Jet.JetSchema.EnsureMeta(cn)
                Jet.JetSchema.Exec(cn, "DELETE FROM MSysProperties WHERE ObjectName='' AND Name IN ('Jet OLEDB:Database Password', 'Jet OLEDB:Encrypt Database')")
                If Not String.IsNullOrEmpty(pwd) Then Jet.JetSchema.SetProp(cn, "", "", "Jet OLEDB:Database Password", pwd)
                If String.Equals(encrypt, "True", StringComparison.OrdinalIgnoreCase) Then Jet.JetSchema.SetProp(cn, "", "", "Jet OLEDB:Encrypt Database", "True")
            End Using
        End Sub

    End Class

End Namespace
