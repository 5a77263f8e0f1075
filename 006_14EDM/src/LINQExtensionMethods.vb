' Returns a query's trace text by reflectively calling its runtime type's ToTraceString method,
' when one exists.
Option Strict On
Option Explicit On

Module LINQExtensionMethods
    Public Function ToTraceString(ByVal query As System.Linq.IQueryable) As String

        Dim traceMethod As System.Reflection.MethodInfo = query.GetType().GetMethod("ToTraceString")
        ' A type without a public ToTraceString method gives an empty string instead of failing.
        Return If(traceMethod Is Nothing, "", traceMethod.Invoke(query, Nothing).ToString())

    End Function
End Module
