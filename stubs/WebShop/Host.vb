' Stand-in for the web server (IIS) that hosts the web shop's .asmx service: the ASP.NET runtime of
' System.Web runs the site folder (the .asmx page, its precompiled class in bin/ and App_Data/), and an
' HttpListener on 127.0.0.1 and localhost hands it the requests.
' Start: WebShop.exe [port] [site folder]; defaults: 8085 and the folder above bin/.
Imports System.Net
Imports System.Web
Imports System.Web.Hosting

Public Class Host
    Inherits MarshalByRefObject

    Public Shared Sub Main(ByVal args() As String)
        Dim port = If(args.Length > 0, args(0), "8085")
        Dim site = Path.GetFullPath(If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..")))
        Dim h = CType(ApplicationHost.CreateApplicationHost(GetType(Host), "/", site), Host)
        h.Run(port)
    End Sub

    Public Overrides Function InitializeLifetimeService() As Object
        Return Nothing
    End Function

    Public Sub Run(ByVal port As String)
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Prefixes.Add("http://localhost:" & port & "/")
        listener.Start()
        Console.WriteLine("WebShop-Dienst bereit: http://localhost:" & port & "/DALLELIOWebShop.asmx")
        Do
            Dim ctx = listener.GetContext()
            Threading.ThreadPool.QueueUserWorkItem(Sub(o) Bearbeiten(ctx))
        Loop
    End Sub

    Private Shared Sub Bearbeiten(ByVal ctx As HttpListenerContext)
        Try
            Dim body As New MemoryStream
            ctx.Request.InputStream.CopyTo(body)
            HttpRuntime.ProcessRequest(New Anfrage(ctx, body.ToArray()))
        Catch ex As Exception
            Console.Error.WriteLine(ex)
            ctx.Response.StatusCode = 500
            ctx.Response.Close()
        End Try
    End Sub
End Class

''' <summary>Eine Anfrage des HttpListener für die ASP.NET-Laufzeit; die Antwort wird gesammelt und am Ende gesendet.</summary>
Friend Class Anfrage
    Inherits SimpleWorkerRequest

    Private ReadOnly ctx As HttpListenerContext
    Private ReadOnly body As Byte()
    Private ReadOnly antwort As New MemoryStream

    Public Sub New(ByVal ctx As HttpListenerContext, ByVal body As Byte())
        MyBase.New(ctx.Request.Url.AbsolutePath.TrimStart("/"c), ctx.Request.Url.Query.TrimStart("?"c), TextWriter.Null)
        Me.ctx = ctx
        Me.body = body
    End Sub

    Public Overrides Function GetHttpVerbName() As String
        Return ctx.Request.HttpMethod
    End Function

    Public Overrides Function GetKnownRequestHeader(ByVal index As Integer) As String
        Return ctx.Request.Headers(GetKnownRequestHeaderName(index))
    End Function

    Public Overrides Function GetUnknownRequestHeader(ByVal name As String) As String
        Return ctx.Request.Headers(name)
    End Function

    Public Overrides Function GetUnknownRequestHeaders() As String()()
        Return ctx.Request.Headers.AllKeys.Where(Function(k) GetKnownRequestHeaderIndex(k) < 0).
            Select(Function(k) New String() {k, ctx.Request.Headers(k)}).ToArray()
    End Function

    Public Overrides Function GetPreloadedEntityBody() As Byte()
        Return body
    End Function

    Public Overrides Function IsEntireEntityBodyIsPreloaded() As Boolean
        Return True
    End Function

    Public Overrides Function GetTotalEntityBodyLength() As Integer
        Return body.Length
    End Function

    Public Overrides Function ReadEntityBody(ByVal buffer As Byte(), ByVal size As Integer) As Integer
        Return 0
    End Function

    Public Overrides Function GetRemoteAddress() As String
        Return ctx.Request.RemoteEndPoint.Address.ToString()
    End Function

    Public Overrides Function GetLocalAddress() As String
        Return ctx.Request.LocalEndPoint.Address.ToString()
    End Function

    Public Overrides Function GetLocalPort() As Integer
        Return ctx.Request.LocalEndPoint.Port
    End Function

    Public Overrides Function GetServerName() As String
        Return ctx.Request.Url.Host
    End Function

    Public Overrides Sub SendStatus(ByVal statusCode As Integer, ByVal statusDescription As String)
        ctx.Response.StatusCode = statusCode
        ctx.Response.StatusDescription = statusDescription
    End Sub

    Public Overrides Sub SendKnownResponseHeader(ByVal index As Integer, ByVal value As String)
        SendUnknownResponseHeader(GetKnownResponseHeaderName(index), value)
    End Sub

    Public Overrides Sub SendUnknownResponseHeader(ByVal name As String, ByVal value As String)
        Select Case name.ToLowerInvariant()
            Case "content-type"
                ctx.Response.ContentType = value
            Case "content-length", "transfer-encoding", "connection", "keep-alive", "server", "date"
            Case Else
                ctx.Response.AddHeader(name, value)
        End Select
    End Sub

    Public Overrides Sub SendResponseFromMemory(ByVal data As Byte(), ByVal length As Integer)
        antwort.Write(data, 0, length)
    End Sub

    Public Overrides Sub SendResponseFromFile(ByVal filename As String, ByVal offset As Long, ByVal length As Long)
        Using f = File.OpenRead(filename)
            f.Seek(offset, SeekOrigin.Begin)
            Dim puffer(CInt(length) - 1) As Byte
            antwort.Write(puffer, 0, f.Read(puffer, 0, puffer.Length))
        End Using
    End Sub

    Public Overrides Sub SendResponseFromFile(ByVal handle As IntPtr, ByVal offset As Long, ByVal length As Long)
        ' Sending a response from a file handle throws in this stub, while IIS supports this way
        ' of sending a response.
        Throw New NotSupportedException()
    End Sub

    ''' <summary>
    ''' A flush sends nothing to the client here, unlike IIS, which passes flushed output on before
    ''' the request ends.
    ''' </summary>
    Public Overrides Sub FlushResponse(ByVal finalFlush As Boolean)
    End Sub

    Public Overrides Sub EndOfRequest()
        ctx.Response.ContentLength64 = antwort.Length
        ctx.Response.OutputStream.Write(antwort.GetBuffer(), 0, CInt(antwort.Length))
        ctx.Response.Close()
    End Sub
End Class
