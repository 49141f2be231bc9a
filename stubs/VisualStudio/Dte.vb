' Part of the Visual Studio stand-in: the automation objects of the IDE, a solution with one web
' project, its documents and windows, with only the members that the add-in calls.
Imports System.Net.Sockets
Imports System.Runtime.Remoting
Imports EnvDTE

Public Class Ide
    Inherits Automation

    Public ReadOnly Host As HostForm
    Public ReadOnly Events As New EventsObject
    Public ReadOnly Commands As New CommandsObject(Me)
    Public ReadOnly CommandBars As New AutomationList
    Public ReadOnly Windows As New WindowsObject(Me)
    Public ReadOnly ItemOperations As New ItemOperationsObject(Me)
    Public Solution As New SolutionObject
    Public ActiveWindow As WindowObject
    ''' <summary>Every address that the "nav" command was asked to open, the last one last.</summary>
    Public ReadOnly Navigated As New List(Of String)

    Public Sub New(ByVal host As HostForm)
        Me.Host = host
        CommandBars.Items.Add(New CommandBarObject("MenuBar", host))
    End Sub

    Public ReadOnly Property DTE As Ide
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property LocaleID As Integer
        Get
            ' This is fixed at 1033 here, whereas Visual Studio returns the locale of its own user
            ' interface.
            Return 1033
        End Get
    End Property

    Public ReadOnly Property ActiveDocument As DocumentObject
        Get
            Return If(ActiveWindow Is Nothing, Nothing, ActiveWindow.Document)
        End Get
    End Property

    Public Sub ExecuteCommand(ByVal commandName As String, Optional ByVal commandArgs As String = "")
        ' Only "nav" runs here, and it records the address in Navigated; any other command throws,
        ' whereas Visual Studio runs every registered command.
        If commandName <> "nav" Then Throw New ArgumentException("Command not available: " & commandName)
        Navigated.Add(commandArgs.Trim(""""c))
        Host.ShowNavigation(Navigated.Last())
    End Sub

    ''' <summary>Makes the window the active one and raises WindowEvents.WindowActivated.</summary>
    Public Sub Activate(ByVal window As WindowObject)
        If window Is ActiveWindow Then Return
        Dim lost As WindowObject = ActiveWindow
        ActiveWindow = window
        Events.RaiseWindowActivated(window, lost)
    End Sub
End Class

Public Class EventsObject
    Inherits Automation

    Public ReadOnly SolutionEvents As New SolutionEventsObject
    Private ReadOnly _windowEvents As New WindowEventsObject
    Private ReadOnly _documentEvents As New DocumentEventsObject

    ''' <summary>
    ''' The filter is ignored, as it is for DocumentEvents, so handlers hear every window and
    ''' document; Visual Studio limits them to the given one.
    ''' </summary>
    Public ReadOnly Property WindowEvents(Optional ByVal filter As Object = Nothing) As WindowEventsObject
        Get
            Return _windowEvents
        End Get
    End Property

    Public ReadOnly Property DocumentEvents(Optional ByVal filter As Object = Nothing) As DocumentEventsObject
        Get
            Return _documentEvents
        End Get
    End Property

    Public Sub RaiseWindowActivated(ByVal gotFocus As WindowObject, ByVal lostFocus As WindowObject)
        _windowEvents.Raise(gotFocus, lostFocus)
    End Sub

    Public Sub RaiseDocumentSaved(ByVal document As DocumentObject)
        _documentEvents.Raise(document)
    End Sub
End Class

Public Class SolutionEventsObject
    Inherits Automation
    Public Event AfterClosing As _dispSolutionEvents_AfterClosingEventHandler
    Public Sub Raise()
        RaiseEvent AfterClosing()
    End Sub
End Class

Public Class WindowEventsObject
    Inherits Automation
    Public Event WindowActivated As _dispWindowEvents_WindowActivatedEventHandler
    Public Sub Raise(ByVal gotFocus As WindowObject, ByVal lostFocus As WindowObject)
        RaiseEvent WindowActivated(CType(AutomationProxy.Wrap(gotFocus), Window), CType(AutomationProxy.Wrap(lostFocus), Window))
    End Sub
End Class

Public Class DocumentEventsObject
    Inherits Automation
    Public Event DocumentSaved As _dispDocumentEvents_DocumentSavedEventHandler
    Public Sub Raise(ByVal document As DocumentObject)
        RaiseEvent DocumentSaved(CType(document.AsProxy(), Document))
    End Sub
End Class

Public Class AddInObject
    Inherits Automation
    Public ReadOnly Property ProgID As String
        Get
            Return GetType(SelvaZa.SEOInformer.Connect).FullName
        End Get
    End Property
End Class

Public Class CommandsObject
    Inherits Automation
    Private ReadOnly _ide As Ide
    Public Sub New(ByVal ide As Ide)
        _ide = ide
    End Sub

    Public Function AddNamedCommand2(ByVal addIn As Object, ByVal name As String, ByVal buttonText As String, ByVal tooltip As String, ByVal msoButton As Boolean,
                                     ByVal bitmap As Object, ByRef contextUIGuids As Object(), ByVal status As Integer, ByVal style As Object, ByVal controlType As Object) As CommandObject
        ' Only the name and button text are kept, and the command is not registered, so adding the
        ' same name twice does not fail as it does in Visual Studio.
        Return New CommandObject(_ide, CType(AutomationProxy.Unwrap(addIn), AddInObject).ProgID & "." & name, buttonText)
    End Function
End Class

Public Class CommandObject
    Inherits Automation
    Private ReadOnly _ide As Ide
    Public ReadOnly Name As String
    Public ReadOnly ButtonText As String

    Public Sub New(ByVal ide As Ide, ByVal name As String, ByVal buttonText As String)
        _ide = ide
        Me.Name = name
        Me.ButtonText = buttonText
    End Sub

    Public Function AddControl(ByVal owner As Object, Optional ByVal position As Integer = 1) As Object
        CType(AutomationProxy.Unwrap(owner), CommandBarObject).Add(Me, position)
        ' This returns Nothing, where Visual Studio returns the new command bar control.
        Return Nothing
    End Function
End Class

''' <summary>The menu bar, whose Tools control is a popup with a command bar of its own.</summary>
Public Class CommandBarObject
    Inherits Automation
    Public ReadOnly Name As String
    Public ReadOnly Controls As New AutomationList
    Private ReadOnly _host As HostForm

    Public Sub New(ByVal name As String, ByVal host As HostForm)
        Me.Name = name
        _host = host
        If name = "MenuBar" Then Controls.Items.Add(New CommandBarPopupObject(New CommandBarObject("Tools", host)))
    End Sub

    Public Sub Add(ByVal command As CommandObject, ByVal position As Integer)
        _host.AddToolsCommand(command, position)
    End Sub
End Class

Public Class CommandBarPopupObject
    Inherits Automation
    Public ReadOnly CommandBar As CommandBarObject
    Public Sub New(ByVal bar As CommandBarObject)
        CommandBar = bar
    End Sub
    Public ReadOnly Property Name As String
        Get
            Return CommandBar.Name
        End Get
    End Property
End Class

Public Class WindowsObject
    Inherits Automation
    Private ReadOnly _ide As Ide
    Public Sub New(ByVal ide As Ide)
        _ide = ide
    End Sub

    ''' <summary>Creates the named user control of the add-in's assembly in a tool window.</summary>
    Public Function CreateToolWindow2(ByVal addIn As Object, ByVal assemblyPath As String, ByVal className As String, ByVal caption As String, ByVal guidPosition As String, ByRef controlObject As Object) As WindowObject
        Dim type As Type = Reflection.Assembly.LoadFrom(assemblyPath).GetTypes().First(Function(t) t.Name = className OrElse t.FullName = className)
        Dim control As Control = CType(Activator.CreateInstance(type), Control)
        controlObject = control
        Return New WindowObject(_ide, caption, guidPosition, Nothing, control)
    End Function
End Class

''' <summary>A tool window, shown in a form of its own, or a document's window.</summary>
Public Class WindowObject
    Inherits Automation
    Private ReadOnly _ide As Ide
    Public ReadOnly Caption As String
    Public ReadOnly ObjectKind As String
    Public ReadOnly Document As DocumentObject
    Public ReadOnly Form As Form
    Public IsFloating As Boolean
    Public Linkable As Boolean = True

    Public Sub New(ByVal ide As Ide, ByVal caption As String, ByVal objectKind As String, ByVal document As DocumentObject, ByVal control As Control)
        _ide = ide
        Me.Caption = caption
        Me.ObjectKind = objectKind
        Me.Document = document
        If control IsNot Nothing Then
            Form = New Form With {.Text = caption, .Size = New Size(420, 640), .Owner = ide.Host}
            control.Dock = DockStyle.Fill
            Form.Controls.Add(control)
            ' Closing the form only hides it, as Visual Studio hides a closed tool window.
            AddHandler Form.FormClosing, Sub(s, e)
                                             If e.CloseReason = CloseReason.UserClosing Then e.Cancel = True : Form.Hide()
                                         End Sub
            AddHandler Form.Activated, Sub() _ide.Activate(Me)
        End If
    End Sub

    Public Property Visible As Boolean
        Get
            Return Form IsNot Nothing AndAlso Form.Visible
        End Get
        Set(ByVal value As Boolean)
            ' Showing a tool window activates it, as in Visual Studio.
            If value Then Form.Show() : Activate() Else Form.Hide()
        End Set
    End Property

    ''' <summary>
    ''' This does nothing, whereas Visual Studio sets the window's tab icon.
    ''' </summary>
    Public Sub SetTabPicture(ByVal picture As Object)
    End Sub

    Public Sub Activate()
        If Form IsNot Nothing Then Form.Activate()
        _ide.Activate(Me)
    End Sub

    Public Sub Close(Optional ByVal saveChanges As Object = Nothing)
        If Form IsNot Nothing Then Form.Dispose()
        _ide.Host.WindowClosed(Me)
    End Sub
End Class

Public Class DocumentObject
    Inherits Automation
    Private ReadOnly _ide As Ide
    Public ReadOnly FullName As String
    Public ReadOnly Kind As String
    Public Window As WindowObject

    Public Sub New(ByVal ide As Ide, ByVal fullName As String)
        _ide = ide
        Me.FullName = fullName
        ' Kind follows the extension only: .aspx, in any letter case, gives the ASPX kind, and
        ' every other file gets the HTML kind.
        Kind = If(fullName.ToLower().EndsWith(".aspx"), SelvaZa.SEOInformer.Connect.Constants.documentKindASPX, SelvaZa.SEOInformer.Connect.Constants.documentKindHTML)
        Window = New WindowObject(ide, Path.GetFileName(fullName), "{Document}", Me, Nothing)
    End Sub

    Public ReadOnly Property Name As String
        Get
            Return Path.GetFileName(FullName)
        End Get
    End Property

    Public Sub Activate()
        _ide.Activate(Window)
    End Sub

    Public Sub Save()
        ' Nothing is written to disk, unlike Visual Studio; this only raises DocumentSaved.
        _ide.Events.RaiseDocumentSaved(Me)
    End Sub
End Class

Public Class ItemOperationsObject
    Inherits Automation
    Private ReadOnly _ide As Ide
    Public Sub New(ByVal ide As Ide)
        _ide = ide
    End Sub

    Private Function Find(ByVal fileName As String) As ProjectItemObject
        ' Paths must match exactly once backslashes become slashes, so a file outside the project,
        ' or one spelled in another letter case, is never found.
        Dim full As String = Path.GetFullPath(fileName.Replace("\", "/"))
        Return _ide.Solution.AllItems().FirstOrDefault(Function(i) i.FullPath = full)
    End Function

    Public Function IsFileOpen(ByVal fileName As String, Optional ByVal viewKind As String = Nothing) As Boolean
        Dim item As ProjectItemObject = Find(fileName)
        ' viewKind is ignored here, and a file counts as open once OpenFile has given it a
        ' document.
        Return item IsNot Nothing AndAlso item.Document IsNot Nothing
    End Function

    ''' <summary>Opens a page of the project in a document window and activates it.</summary>
    Public Function OpenFile(ByVal fileName As String, Optional ByVal viewKind As String = Nothing) As WindowObject
        Dim item As ProjectItemObject = Find(fileName)
        ' Visual Studio opens any file, but here a file outside the project throws
        ' FileNotFoundException.
        If item Is Nothing Then Throw New FileNotFoundException("Not a file of the project", fileName)
        If item.Document Is Nothing Then
            item.Document = New DocumentObject(_ide, item.FullPath)
            _ide.Host.DocumentOpened(item.Document)
        End If
        item.Document.Activate()
        Return item.Document.Window
    End Function
End Class

Public Class SolutionObject
    Inherits Automation
    Public ReadOnly Projects As New AutomationList

    Public Function AllItems() As IEnumerable(Of ProjectItemObject)
        Return Projects.Items.Cast(Of ProjectObject)().SelectMany(Function(p) p.Root.AllItems())
    End Function
End Class

''' <summary>A web site project: a folder served by the development web server stand-in.</summary>
Public Class ProjectObject
    Inherits Automation
    Public ReadOnly Kind As String = SelvaZa.SEOInformer.Connect.Constants.projectKindWeb
    Public ReadOnly Properties As New AutomationList
    Public ReadOnly Globals As New GlobalsObject
    Public ReadOnly Root As ProjectItemObject
    Public ReadOnly ProjectItems As AutomationList
    Public ReadOnly [Object] As WebSiteObject
    Public ReadOnly Folder As String

    Public Sub New(ByVal folder As String, ByVal port As Integer)
        Me.Folder = Path.GetFullPath(folder).TrimEnd(Path.DirectorySeparatorChar)
        Properties.Items.Add(New PropertyObject("FullPath", Me.Folder))
        Properties.Items.Add(New PropertyObject("BrowseURL", String.Format("http://127.0.0.1:{0}/", port)))
        Properties.Items.Add(New PropertyObject("EnableVsWebServer", True))
        Root = New ProjectItemObject(Me.Folder)
        ProjectItems = Root.ProjectItems
        [Object] = New WebSiteObject(Me.Folder, port)
    End Sub

    Public ReadOnly Property Name As String
        Get
            Return Path.GetFileName(Folder)
        End Get
    End Property
End Class

Public Class PropertyObject
    Inherits Automation
    Public ReadOnly Name As String
    Public Value As Object
    Public Sub New(ByVal name As String, ByVal value As Object)
        Me.Name = name
        Me.Value = value
    End Sub
End Class

Public Class GlobalsObject
    Inherits Automation
    Private ReadOnly _values As New Dictionary(Of String, Object)
    Private ReadOnly _persists As New HashSet(Of String)

    Public Function VariableExists(ByVal name As String) As Boolean
        Return _values.ContainsKey(name)
    End Function

    Public Property VariableValue(ByVal name As String) As Object
        Get
            Return _values(name)
        End Get
        Set(ByVal value As Object)
            _values(name) = value
        End Set
    End Property

    Public Property VariablePersists(ByVal name As String) As Boolean
        Get
            Return _persists.Contains(name)
        End Get
        Set(ByVal value As Boolean)
            ' The flag is only recorded and no value is saved, so nothing outlasts the session as
            ' it would in Visual Studio's solution.
            If value Then _persists.Add(name) Else _persists.Remove(name)
        End Set
    End Property
End Class

''' <summary>A file or folder of the site, and the items of a folder.</summary>
Public Class ProjectItemObject
    Inherits Automation
    Public Const PhysicalFile As String = "{6BB5F8EE-4483-11D3-8BCF-00C04F8EC28C}"
    Public Const PhysicalFolder As String = "{6BB5F8EF-4483-11D3-8BCF-00C04F8EC28C}"
    Public ReadOnly FullPath As String
    Public ReadOnly Kind As String
    Public ReadOnly ProjectItems As New AutomationList
    Public Document As DocumentObject

    Public Sub New(ByVal fullPath As String)
        Me.FullPath = fullPath
        Kind = If(Directory.Exists(fullPath), PhysicalFolder, PhysicalFile)
        If Kind = PhysicalFolder Then
            For Each entry As String In Directory.GetFileSystemEntries(fullPath).OrderBy(Function(e) e)
                If Path.GetFileName(entry) <> "bin" Then ProjectItems.Items.Add(New ProjectItemObject(entry))
            Next
        End If
    End Sub

    Public ReadOnly Property Name As String
        Get
            Return Path.GetFileName(FullPath)
        End Get
    End Property

    Public ReadOnly Property FileNames(ByVal index As Short) As String
        Get
            Return FullPath
        End Get
    End Property

    Public Function AllItems() As IEnumerable(Of ProjectItemObject)
        Return ProjectItems.Items.Cast(Of ProjectItemObject)().SelectMany(Function(i) {i}.Concat(i.AllItems()))
    End Function
End Class

''' <summary>Starts the development web server stand-in on the site, unless its port answers.</summary>
Public Class WebSiteObject
    Inherits Automation
    Implements VsWebSite.VSWebSite
    Private ReadOnly _folder As String
    Private ReadOnly _port As Integer
    Public Server As Diagnostics.Process

    Public Sub New(ByVal folder As String, ByVal port As Integer)
        _folder = folder
        _port = port
    End Sub

    Private Function Answers() As Boolean
        Try
            Using client As New TcpClient("127.0.0.1", _port)
                Return True
            End Using
        Catch ex As SocketException
            Return False
        End Try
    End Function

    Public Sub EnsureServerRunning() Implements VsWebSite.VSWebSite.EnsureServerRunning
        If Answers() Then Return
        Dim exe As String = Path.Combine(Path.GetDirectoryName(GetType(WebSiteObject).Assembly.Location), "DevWebServer.exe")
        ' This launches the DevWebServer program under mono in place of Visual Studio's
        ' development server, then polls the port every 100 ms for up to 100 tries, about 10
        ' seconds; if the port never answers, the method returns without error.
        Server = Diagnostics.Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" {2}", exe, _folder, _port)) With {.UseShellExecute = False})
        For attempt As Integer = 1 To 100
            If Answers() Then Return
            Threading.Thread.Sleep(100)
        Next
    End Sub
End Class
