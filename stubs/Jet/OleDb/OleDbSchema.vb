' Stand-in for System.Data.OleDb.OleDbConnection.GetSchema with the Jet/ACE providers: the schema
' collections of the open database (stubs/Jet, Jet.JetSchema.GetSchema).
Namespace Global.System.Data.OleDb

    Partial Public Class OleDbConnection

        Public Overrides Function GetSchema(ByVal collectionName As String) As DataTable
            Return GetSchema(collectionName, Nothing)
        End Function

        Public Overrides Function GetSchema(ByVal collectionName As String, ByVal restrictionValues() As String) As DataTable
            If Sqlite Is Nothing Then Throw New InvalidOperationException("GetSchema erfordert eine geöffnete Verbindung.")
            Return Jet.JetSchema.GetSchema(Sqlite, collectionName, restrictionValues)
        End Function

    End Class

End Namespace
