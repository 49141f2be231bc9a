' Stand-in for Visual Studio, which can't be had here: a plain window that opens a site folder as the
' solution's one web project, loads the add-in (Connect) as Visual Studio would, and gives it the
' IDE's automation objects. Usage: VisualStudio.exe [site folder]
Imports System.Net
Imports System.Net.Sockets
Imports Extensibility

Public Class HostForm
    Inherits Form

    Public ReadOnly Ide As Ide
    Public ReadOnly Connect As New SelvaZa.SEOInformer.Connect
    Public ReadOnly Project As ProjectObject
    Private ReadOnly _menu As New MenuStrip
    Private ReadOnly _tools As New ToolStripMenuItem("&Tools")
    Private ReadOnly _pages As New ToolStripMenuItem("&Open Page")
    Private ReadOnly _documents As New ListBox With {.Dock = DockStyle.Fill}
    Private ReadOnly _status As New ToolStripStatusLabel

    <STAThread>
    Public Shared Sub Main(ByVal args As String())
        Application.EnableVisualStyles()
        Application.Run(New HostForm(If(args.Length > 0, args(0), "example")))
    End Sub

    Public Sub New(ByVal folder As String)
        Text = "Visual Studio (stand-in)"
        Size = New Size(640, 420)
        Ide = New Ide(Me)
        Project = New ProjectObject(folder, FreePort())
        Ide.Solution.Projects.Items.Add(Project)

        Dim file As New ToolStripMenuItem("&File")
        file.DropDownItems.Add(_pages)
        file.DropDownItems.Add("&Save", Nothing, Sub() If Ide.ActiveDocument IsNot Nothing Then Ide.ActiveDocument.Save())
        file.DropDownItems.Add("&Close Solution", Nothing, Sub() CloseSolution())
        file.DropDownItems.Add("E&xit", Nothing, Sub() Close())
        _tools.DropDownItems.Add("&Options...", Nothing, Sub() ShowOptions())
        _menu.Items.AddRange(New ToolStripItem() {file, _tools})
        For Each page As ProjectItemObject In Ide.Solution.AllItems().Where(Function(i) i.Kind = ProjectItemObject.PhysicalFile AndAlso (i.Name.EndsWith(".aspx") OrElse i.Name.EndsWith(".htm") OrElse i.Name.EndsWith(".html")))
            Dim fullPath As String = page.FullPath
            _pages.DropDownItems.Add(fullPath.Substring(Project.Folder.Length + 1), Nothing, Sub() Ide.ItemOperations.OpenFile(fullPath))
        Next
        AddHandler _documents.SelectedIndexChanged, Sub() If _documents.SelectedItem IsNot Nothing Then CType(_documents.SelectedItem, DocumentObject).Activate()
        _documents.DisplayMember = "Name"
        Dim status As New StatusStrip
        status.Items.Add(_status)
        Controls.Add(_documents)
        Controls.Add(New Label With {.Text = "Open documents", .Dock = DockStyle.Top})
        Controls.Add(_menu)
        Controls.Add(status)
        MainMenuStrip = _menu

        Dim custom As Array = New Object() {}
        ' Each start passes ext_cm_UISetup and then ext_cm_Startup, so the add-in's UI setup runs
        ' on every launch here; Visual Studio passes ext_cm_UISetup only on the first load after
        ' the add-in is installed or reset.
        Connect.OnConnection(Ide.AsProxy(), ext_ConnectMode.ext_cm_UISetup, New AddInObject().AsProxy(), custom)
        Connect.OnConnection(Ide.AsProxy(), ext_ConnectMode.ext_cm_Startup, New AddInObject().AsProxy(), custom)
        Connect.OnStartupComplete(custom)
    End Sub

    Private Shared Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
    End Function

    ''' <summary>Puts the add-in's command on the Tools menu; a click asks QueryStatus, then Exec.</summary>
    Public Sub AddToolsCommand(ByVal command As CommandObject, ByVal position As Integer)
        Dim item As New ToolStripMenuItem(command.ButtonText)
        AddHandler item.Click, Sub() RunCommand(command.Name)
        _tools.DropDownItems.Insert(Math.Min(position - 1, _tools.DropDownItems.Count), item)
    End Sub

    Public ReadOnly Property ToolsMenu As ToolStripMenuItem
        Get
            Return _tools
        End Get
    End Property

    ''' <summary>Runs a command as the Tools menu does; False when the add-in does not enable it.</summary>
    Public Function RunCommand(ByVal name As String) As Boolean
        Dim status As EnvDTE.vsCommandStatus
        Dim text As Object = Nothing
        Connect.QueryStatus(name, EnvDTE.vsCommandStatusTextWanted.vsCommandStatusTextWantedNone, status, text)
        If (status And EnvDTE.vsCommandStatus.vsCommandStatusEnabled) = 0 Then Return False
        Dim handled As Boolean
        Connect.Exec(name, EnvDTE.vsCommandExecOption.vsCommandExecOptionDoDefault, Nothing, Nothing, handled)
        Return handled
    End Function

    Public Sub ShowNavigation(ByVal url As String)
        _status.Text = "nav: " & url
    End Sub

    Public Sub DocumentOpened(ByVal document As DocumentObject)
        _documents.Items.Add(document)
    End Sub

    Public Sub WindowClosed(ByVal window As WindowObject)
        If window.Document IsNot Nothing Then _documents.Items.Remove(window.Document)
    End Sub

    ''' <summary>Closes the documents and the solution, and raises SolutionEvents.AfterClosing.</summary>
    Public Sub CloseSolution()
        _documents.Items.Clear()
        For Each item As ProjectItemObject In Ide.Solution.AllItems()
            item.Document = Nothing
        Next
        Ide.ActiveWindow = Nothing
        Ide.Solution.Projects.Items.Clear()
        Ide.Events.SolutionEvents.Raise()
    End Sub

    ''' <summary>Tools > Options: the add-in's page, as Visual Studio hosts it.</summary>
    Public Function ShowOptions(Optional ByVal beforeClosing As Action(Of SelvaZa.SEOInformer.OptionsPage, Form) = Nothing) As DialogResult
        Using dialog As New Form With {.Text = "Options", .Size = New Size(640, 480)}
            Dim page As New SelvaZa.SEOInformer.OptionsPage With {.Dock = DockStyle.Fill}
            Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 32}
            Dim cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}
            Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
            buttons.Controls.AddRange(New Control() {cancel, ok})
            dialog.Controls.Add(page)
            dialog.Controls.Add(buttons)
            page.OnAfterCreated(CType(Ide.AsProxy(), EnvDTE.DTE))
            Dim properties As Object = Nothing
            page.GetProperties(properties)
            If beforeClosing IsNot Nothing Then AddHandler dialog.Shown, Sub() beforeClosing(page, dialog)
            ' Only the add-in's page is shown, in a dialog of its own; Visual Studio's Options
            ' dialog lists it in a tree among the pages of every other package.
            Dim result As DialogResult = dialog.ShowDialog(Me)
            If result = DialogResult.OK Then page.OnOK() Else page.OnCancel()
            Return result
        End Using
    End Function

    Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
        Dim custom As Array = New Object() {}
        Connect.OnBeginShutdown(custom)
        Connect.OnDisconnection(ext_DisconnectMode.ext_dm_HostShutdown, custom)
        If Project.Object.Server IsNot Nothing AndAlso Not Project.Object.Server.HasExited Then Project.Object.Server.Kill()
        MyBase.OnFormClosed(e)
    End Sub
End Class
