' Stand-in for the product's licence server: it answers every Activate request with a SOAP fault
' that refuses the key, so no activation passes. It is reached as an HTTP proxy on 127.0.0.1, to
' which the Visual Studio stand-in's .config sends the licence server's address.
' Usage: LicenceServer.exe <port>
Public Module LicenceServer

    Public Const Refusal As String = "The product key is not valid."

    Public Sub Main(ByVal args As String())
        Dim listener As New HttpListener()
        listener.Prefixes.Add(String.Format("http://*:{0}/", If(args.Length > 0, args(0), "8731")))
        listener.Start()
        Do
            Answer(listener.GetContext())
        Loop
    End Sub

    Public Sub Answer(ByVal context As HttpListenerContext)
        If context.Request.HttpMethod = "POST" AndAlso String.Concat(context.Request.Headers("SOAPAction")).Contains("Activate") Then
            Dim body As Byte() = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>" &
                "<soap:Fault><faultcode>soap:Client</faultcode><faultstring>" & Refusal & "</faultstring></soap:Fault></soap:Body></soap:Envelope>")
            context.Response.StatusCode = 500
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(body, 0, body.Length)
        Else
            context.Response.StatusCode = 404
        End If
        context.Response.Close()
    End Sub

End Module
