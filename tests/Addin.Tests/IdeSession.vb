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

    ''' <summary>Answers the next modal dialog that opens, as a user would, while the action runs.</summary>
    Public Shared Sub Answer(ByVal handler As Action(Of Form), ByVal action As Action)
        Dim seen As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso Not seen.Contains(f))
                                   If dialog Is Nothing Then Return
                                   seen.Add(dialog)
                                   handler(dialog)
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
        End Try
    End Sub

    ''' <summary>The text of a message box: Mono's draws it, and keeps it in a field.</summary>
    Public Shared Function MessageOf(ByVal box As Form) As String
        Return String.Join(" ", box.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) x.GetValue(box)))
    End Function

    ''' <summary>Follows a link as a click on it does.</summary>
    Public Shared Sub Click(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(Nothing)})
    End Sub

    ''' <summary>The first control of that type inside the parent, or one of that name.</summary>
    Public Shared Function Find(Of T As Control)(ByVal parent As Control, Optional ByVal name As String = Nothing) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso (name Is Nothing OrElse c.Name = name) Then Return CType(c, T)
            Dim inner As T = Find(Of T)(c, name)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>Waits for the SEO Informer window to finish analysing its page.</summary>
    Public Function Analysed() As SEOInformerControl
        Dim control As SEOInformerControl = ToolWindow(Of SEOInformerControl)()
        ' The load ends on another thread before the panes are filled; the heading leaves "[Loading]" once they are.
        WaitFor(Function() control.PageStats IsNot Nothing AndAlso Not control.PageStats.IsLoading AndAlso control.PanelHeading1.Heading <> "[Loading]")
        Return control
    End Function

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
