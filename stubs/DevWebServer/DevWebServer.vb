' Stand-in for Visual Studio's development web server: serves one site folder through Mono's own
' ASP.NET on 127.0.0.1. Usage: DevWebServer.exe <site folder> <port>
Module DevWebServer

    Function Main(ByVal args As String()) As Integer
        Dim folder As String = Path.GetFullPath(If(args.Length > 0, args(0), "."))
        ' Folder and port are positional and default to the current folder and 8080, whereas
        ' Visual Studio's development server takes named /port: and /path: options.
        Dim port As Integer = If(args.Length > 1, CInt(args(1)), 8080)
        ' ASP.NET loads the host class in the site's own application domain, from its bin folder.
        Dim bin As String = Path.Combine(folder, "bin")
        Directory.CreateDirectory(bin)
        File.Copy(GetType(SiteHost).Assembly.Location, Path.Combine(bin, Path.GetFileName(GetType(SiteHost).Assembly.Location)), True)
        Dim host As SiteHost = CType(ApplicationHost.CreateApplicationHost(GetType(SiteHost), "/", folder), SiteHost)

        Dim listener As New HttpListener()
        listener.Prefixes.Add(String.Format("http://127.0.0.1:{0}/", port))
        listener.Start()
        Console.WriteLine("Serving {0} at http://127.0.0.1:{1}/", folder, port)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Dim status As Integer
                Dim contentType As String = Nothing
                ' Only the path and query reach ASP.NET here; request headers and body are
                ' dropped, though a full web server passes them on.
                Dim body As Byte() = host.ProcessRequest(context.Request.Url.AbsolutePath.TrimStart("/"c), context.Request.Url.Query.TrimStart("?"c), status, contentType)
                context.Response.StatusCode = status
                If contentType IsNot Nothing Then context.Response.ContentType = contentType
                context.Response.OutputStream.Write(body, 0, body.Length)
            Catch ex As Exception
                context.Response.StatusCode = 500
                Console.Error.WriteLine(ex)
            End Try
            context.Response.Close()
        Loop
    End Function

End Module

''' <summary>Runs inside the site's application domain and renders one request.</summary>
Public Class SiteHost
    Inherits MarshalByRefObject

    Public Function ProcessRequest(ByVal page As String, ByVal query As String, ByRef status As Integer, ByRef contentType As String) As Byte()
        Dim request As New Request(page, query)
        HttpRuntime.ProcessRequest(request)
        ' A page that runs longer than 30 seconds is answered with whatever it has written so far.
        request.Done.WaitOne(30000)
        status = request.Status
        contentType = request.ContentType
        Return request.Body.ToArray()
    End Function

    Public Overrides Function InitializeLifetimeService() As Object
        Return Nothing
    End Function
End Class

''' <summary>Keeps the status code, content type and body that ASP.NET sends.</summary>
Public Class Request
    Inherits SimpleWorkerRequest

    Public Status As Integer = 200
    Public ContentType As String
    Public ReadOnly Body As New MemoryStream()
    Public ReadOnly Done As New Threading.ManualResetEvent(False)

    Public Sub New(ByVal page As String, ByVal query As String)
        MyBase.New(page, query, TextWriter.Null)
    End Sub

    Public Overrides Sub SendResponseFromMemory(ByVal data As Byte(), ByVal length As Integer)
        Body.Write(data, 0, length)
    End Sub

    Public Overrides Sub SendResponseFromFile(ByVal filename As String, ByVal offset As Long, ByVal length As Long)
        Dim data As Byte() = File.ReadAllBytes(filename)
        Body.Write(data, CInt(offset), CInt(If(length < 0, data.Length - offset, length)))
    End Sub

    Public Overrides Sub SendStatus(ByVal statusCode As Integer, ByVal statusDescription As String)
        Status = statusCode
    End Sub

    Public Overrides Sub SendKnownResponseHeader(ByVal index As Integer, ByVal value As String)
        If index = HeaderContentType Then ContentType = value
        MyBase.SendKnownResponseHeader(index, value)
    End Sub

    Public Overrides Sub EndOfRequest()
        Done.Set()
    End Sub
End Class
