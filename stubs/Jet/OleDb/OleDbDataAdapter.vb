' Stand-in for System.Data.OleDb.OleDbDataAdapter: Fill and Update through its OleDbCommands.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Partial Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

    End Class

End Namespace
