Imports System.Windows.Forms
Imports VisualStudio

''' <summary>The Visual Studio stand-in on a copy of the example site, driven as a user would.</summary>
Public Class IdeSession
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "seo-ide-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Host As HostForm

    Public Sub New()
        Dim example As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(IdeSession).Assembly.Location), "../../../../../example"))
        For Each f As String In Directory.GetFiles(example, "*", SearchOption.AllDirectories)
            Dim target As String = Path.Combine(Folder, f.Substring(example.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            File.Copy(f, target)
        Next
        Host = New HostForm(Folder)
        Host.Show()
    End Sub

    ''' <summary>Pumps the message loop until the condition holds.</summary>
    Public Shared Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 60)
        Dim until As Date = Now.AddSeconds(seconds)
        Do Until condition()
            If Now > until Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Public Function Page(ByVal name As String) As String
        Return Path.Combine(Folder, name)
    End Function

    ''' <summary>The tool window the add-in created with that caption, or Nothing.</summary>
    Public Function ToolWindow(Of T As Control)() As T
        For Each f As Form In Host.OwnedForms
            If Not f.IsDisposed AndAlso f.Controls.Count > 0 AndAlso TypeOf f.Controls(0) Is T Then Return CType(f.Controls(0), T)
        Next
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Tool windows are disposed here, on the UI thread; left to the finalizer, Mono's WinForms fails.
        For Each f As Form In Host.OwnedForms
            f.Dispose()
        Next
        Host.Close()
        Host.Dispose()
        Directory.Delete(Folder, True)
    End Sub
End Class
