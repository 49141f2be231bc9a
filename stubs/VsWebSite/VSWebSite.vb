' Stand-in for Visual Studio's web site automation interface (VsWebSite.Interop), which no package
' serves: only the member that the add-in calls.
Namespace VsWebSite
    Public Interface VSWebSite
        ''' <summary>Starts the site's development web server unless it already runs.</summary>
        Sub EnsureServerRunning()
    End Interface
End Namespace
