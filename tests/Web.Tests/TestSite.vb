Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets

''' <summary>A site folder of the test's own, served by the development web server stand-in.</summary>
Public Class TestSite
    Implements IDisposable

    ''' <summary>
    ''' A fresh folder name for each site, so parallel sites never share files.
    ''' </summary>
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "seo-site-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly _port As Integer
    Private ReadOnly _server As Process

    Public Sub New(ByVal files As Dictionary(Of String, String))
        ' The folder the test assembly was loaded from, which also holds the web server and the
        ' assemblies under test.
        Dim here As String = Path.GetDirectoryName(GetType(TestSite).Assembly.Location)
        Directory.CreateDirectory(Path.Combine(Folder, "bin"))
        ' DLLs whose names start with "S", except the add-in's, are copied into bin, where ASP.NET
        ' loads a site's assemblies from.
        For Each dll As String In Directory.GetFiles(here, "S*.dll").Where(Function(f) Not f.Contains(".Addin"))
            File.Copy(dll, Path.Combine(Folder, "bin", Path.GetFileName(dll)))
        Next
        For Each f As KeyValuePair(Of String, String) In files
            File.WriteAllText(Path.Combine(Folder, f.Key), f.Value)
        Next
        ' Binding to port 0 lets the operating system pick a free port. It is read and then
        ' released for the server to use.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        _port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        ' The server is started under mono with the folder and port as arguments. Nothing waits
        ' for it to listen, so Get must retry.
        _server = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" {2}", Path.Combine(here, "DevWebServer.exe"), Folder, _port)) With {.UseShellExecute = False})
    End Sub

    Public ReadOnly Property Url() As String
        Get
            Return String.Format("http://127.0.0.1:{0}/", _port)
        End Get
    End Property

    Public Function [Get](ByVal page As String) As String
        ' Up to 50 tries, 200 ms apart, while the server is still starting. A failure with no
        ' response means nothing answered yet, while an HTTP error, or any failure on the last
        ' try, is thrown straight away.
        For attempt As Integer = 1 To 50
            Try
                Using client As New WebClient()
                    Return client.DownloadString(Url & page)
                End Using
            Catch ex As WebException When ex.Response Is Nothing AndAlso attempt < 50
                Threading.Thread.Sleep(200)
            End Try
        Next
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The server is killed if still running and waited for, so the folder is free to delete.
        If Not _server.HasExited Then _server.Kill()
        _server.WaitForExit()
        Directory.Delete(Folder, True)
    End Sub
End Class
