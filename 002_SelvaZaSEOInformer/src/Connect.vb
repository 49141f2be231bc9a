Imports Extensibility
Imports EnvDTE
Imports EnvDTE80
Imports Microsoft.VisualStudio.CommandBars
Imports System.Text
Imports System.Collections.Generic
Imports System.Drawing
Imports VsWebSite
Imports System.Web
Imports System.Windows.Forms
Imports System.IO

'''<summary>The object for implementing an Add-in.</summary>
Public Class Connect
    Implements IDTExtensibility2
    Implements IDTCommandTarget
    ''' <summary>
    ''' Stays Nothing until OnConnection runs, so no member that reaches the IDE may be called
    ''' before that.
    ''' </summary>
    Dim _applicationObject As EnvDTE80.DTE2
    Dim _addInInstance As EnvDTE.AddIn

    Private _SEOInformerToolWindow As Window
    Private _SEOInformerControl As SEOInformerControl

    Private WithEvents _solutionEvents As SolutionEvents

    Private _MetaManagerToolWindow As Window
    Private _MetaManagerControl As MetaManagerControl

    Private _KeywordResearchToolWindow As Window
    Private _KeywordResearchControl As keywordResearchControl

    Public Class Constants
        ''' <summary>
        ''' Each tool window passes its own GUID to CreateToolWindow2. The three values must stay
        ''' distinct.
        ''' </summary>
        Public Const SEOToolWinGuid As String = "{00014279-4272-6961-6E4D-6973686C6572}"
        Public Const MetaManagerToolWinGuid As String = "{00034279-4272-6961-6E4D-6973686C6572}"
        Public Const KeywordResearchToolWinGuid As String = "{00044279-4272-6961-6E4D-6973686C6572}"

        Public Const documentKindASPX As String = "{57312C73-6202-49E9-B1E1-40EA1A6DC1F6}"
        Public Const documentKindHTML As String = "{C76D83F8-A489-11D0-8195-00A0C91BBEE3}"

        ''' <summary>
        ''' Compared with Project.Kind in GetProject. Only projects of this kind are treated as web
        ''' projects.
        ''' </summary>
        Public Const projectKindWeb As String = "{E24C65DC-7377-472b-9ABA-BC803B73C61A}"
    End Class

    '''<summary>Implements the constructor for the Add-in object. Place your initialization code within this method.</summary>
    Public Sub New()
    End Sub

    '''<summary>Implements the OnConnection method of the IDTExtensibility2 interface. Receives notification that the Add-in is beingloaded.</summary>
    '''<param name='application'>Root object of the host application.</param>
    '''<param name='connectMode'>Describes how the Add-in is being loaded.</param>
    '''<param name='addInInst'>Object representing this Add-in.</param>
    '''<remarks></remarks>
    Public Sub OnConnection(ByVal application As Object, ByVal connectMode As Extensibility.ext_ConnectMode, ByVal addInInst As Object, ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnConnection
        _applicationObject = CType(application, EnvDTE80.DTE2)
        _addInInstance = CType(addInInst, EnvDTE.AddIn)

        ' Kept in a WithEvents field so that the AfterClosing handler stays attached for the
        ' add-in's lifetime.
        _solutionEvents = _applicationObject.DTE.Events.SolutionEvents

        ' The named command and its Tools menu control are created only during UI setup, not on
        ' every load.
        If connectMode = ext_ConnectMode.ext_cm_UISetup Then
            Dim vsCommands As Commands2 = CType(_applicationObject.Commands, EnvDTE80.Commands2)


            Dim toolsMenuName As String

            Const TOOLS_MENU_NAME_CONST As String = "Tools"

            Try
                'We tried to find a Add menu in the tools menu bar by using a lookup based on the resource file in the satellite dll.
                'We only do this for the following languages: German, French, Japanese, Russian, Chinese (simplified), Chinese (Traditional).
                'This is done using the CultureInfo objects DTE.LocaleID value.
                Dim resourceManager As System.Resources.ResourceManager = New System.Resources.ResourceManager("CommandBar", System.Reflection.Assembly.GetExecutingAssembly())
                Dim cultureInfo As System.Globalization.CultureInfo = New System.Globalization.CultureInfo(_applicationObject.LocaleID)
                ' The resource key is the two-letter language code followed by "Tools", for
                ' example "deTools". Any exception falls back to the English name.
                toolsMenuName = resourceManager.GetString(cultureInfo.TwoLetterISOLanguageName & TOOLS_MENU_NAME_CONST)
            Catch ex As System.Exception
                'We tried to find a Add menu in the tools menu bar by using a lookup based on the resource file in the satellite dll.
                'We only do this for the following languages: German, French, Japanese, Russian, Chinese (simplified), Chinese (Traditional).
                'This is done using the CultureInfo objects DTE.LocaleID value.
                toolsMenuName = TOOLS_MENU_NAME_CONST
            End Try



            'Place the command on the tools menu.
            'Find the MenuBar command bar, which is the top-level command bar holding all the main menu items:
            Dim commandBars As CommandBars = CType(_applicationObject.CommandBars, CommandBars)

            ' The top-level menu bar is looked up by its fixed name "MenuBar". The Tools popup is
            ' then found on it by the localised name.
            Dim menuBarCommandBar As Microsoft.VisualStudio.CommandBars.CommandBar = commandBars.Item("MenuBar")

            'Find the Tools menu bar on the MenuBar command bar:
            Dim toolsControl As CommandBarControl = menuBarCommandBar.Controls(toolsMenuName)

            Dim toolsPopup As CommandBarPopup = CType(toolsControl, CommandBarPopup)


            'If you would like to move the command to a different menu, change the word "Tools" to the 
            '  English version of the menu. This code will take the culture, append on the name of the menu
            '  then add the command to the menu.

            Try
                'This try/catch block can be duplicated if you wish to add multiple commands to be handled in your Add-in,
                '  just make sure you also update the QueryStatus and Exec methods to include the new command names.
                Dim command As EnvDTE.Command = vsCommands.AddNamedCommand2(_addInInstance, "SEOInformer", "Search Engine Optimization", "Display the Search Engine Optimization Add-in tool window", False, 1, Nothing, _
                    CType(vsCommandStatus.vsCommandStatusSupported, Integer) + CType(vsCommandStatus.vsCommandStatusEnabled, Integer), vsCommandStyle.vsCommandStylePictAndText, vsCommandControlType.vsCommandControlTypeButton)

                'Add a control for the command to the tools menu:
                command.AddControl(toolsPopup.CommandBar, 1)


            Catch argumentException As System.ArgumentException
            End Try

        End If
    End Sub

    '''<summary>Implements the OnDisconnection method of the IDTExtensibility2 interface. Receives notification that the Add-in is being unloaded.</summary>
    '''<param name='disconnectMode'>Describes how the Add-in is being unloaded.</param>
    '''<param name='custom'>Array of parameters that are host application specific.</param>
    '''<remarks></remarks>
    Public Sub OnDisconnection(ByVal disconnectMode As Extensibility.ext_DisconnectMode, ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnDisconnection
        ' Called on every unload, whatever the disconnect mode.
        Globals.UnloadSettings()
    End Sub

    '''<summary>Implements the OnAddInsUpdate method of the IDTExtensibility2 interface. Receives notification when the collection of Add-ins has changed.</summary>
    '''<param name='custom'>Array of parameters that are host application specific.</param>
    '''<remarks></remarks>
    Public Sub OnAddInsUpdate(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnAddInsUpdate
    End Sub

    '''<summary>Implements the OnStartupComplete method of the IDTExtensibility2 interface. Receives notification that the host application has completed loading.</summary>
    '''<param name='custom'>Array of parameters that are host application specific.</param>
    '''<remarks></remarks>
    Public Sub OnStartupComplete(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnStartupComplete
    End Sub

    '''<summary>Implements the OnBeginShutdown method of the IDTExtensibility2 interface. Receives notification that the host application is being unloaded.</summary>
    '''<param name='custom'>Array of parameters that are host application specific.</param>
    '''<remarks></remarks>
    Public Sub OnBeginShutdown(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnBeginShutdown
    End Sub

    '''<summary>Implements the QueryStatus method of the IDTCommandTarget interface. This is called when the command's availability is updated</summary>
    '''<param name='commandName'>The name of the command to determine state for.</param>
    '''<param name='neededText'>Text that is needed for the command.</param>
    '''<param name='status'>The state of the command in the user interface.</param>
    '''<param name='commandText'>Text requested by the neededText parameter.</param>
    '''<remarks></remarks>
    Public Sub QueryStatus(ByVal commandName As String, ByVal neededText As EnvDTE.vsCommandStatusTextWanted, ByRef status As EnvDTE.vsCommandStatus, ByRef commandText As Object) Implements EnvDTE.IDTCommandTarget.QueryStatus
        ' Status is set only when no text is requested. Text requests leave status unchanged.
        If neededText = EnvDTE.vsCommandStatusTextWanted.vsCommandStatusTextWantedNone Then
            ' Only the SEO command is reported as supported and enabled. It stays enabled even
            ' when no web project is open, and Exec checks for one.
            If commandName = _SEO_COMMAND Then
                status = CType(vsCommandStatus.vsCommandStatusSupported + vsCommandStatus.vsCommandStatusEnabled, vsCommandStatus)
            Else
                status = vsCommandStatus.vsCommandStatusUnsupported
            End If
        End If
    End Sub

    ''' <summary>
    ''' This must equal the namespace-qualified class name plus "." plus the short name
    ''' "SEOInformer" given to AddNamedCommand2. Otherwise QueryStatus and Exec never match.
    ''' </summary>
    Const _SEO_COMMAND As String = "SelvaZa.SEOInformer.Connect.SEOInformer"
    '''<summary>Implements the Exec method of the IDTCommandTarget interface. This is called when the command is invoked.</summary>
    '''<param name='commandName'>The name of the command to execute.</param>
    '''<param name='executeOption'>Describes how the command should be run.</param>
    '''<param name='varIn'>Parameters passed from the caller to the command handler.</param>
    '''<param name='varOut'>Parameters passed from the command handler to the caller.</param>
    '''<param name='handled'>Informs the caller if the command was handled or not.</param>
    '''<remarks></remarks>
    Public Sub Exec(ByVal commandName As String, ByVal executeOption As EnvDTE.vsCommandExecOption, ByRef varIn As Object, ByRef varOut As Object, ByRef handled As Boolean) Implements EnvDTE.IDTCommandTarget.Exec
        ' Stays False for any other command or execute option, so the IDE can route those
        ' elsewhere.
        handled = False
        If executeOption = vsCommandExecOption.vsCommandExecOptionDoDefault Then
            If commandName = _SEO_COMMAND Then
                ' The tool window is shown only when the solution contains a web project. Its
                ' helpers depend on GetProject returning one.
                If IsNothing(GetProject()) Then
                    MsgBox("Please open a web project first", MsgBoxStyle.Information, "SEO Informer")
                Else
                    showSEOToolWindow()
                End If
                handled = True
                Exit Sub
            End If
        End If
    End Sub

    Public Sub showSEOToolWindow()
        ' The window is created once and then reused. The solution-closing handler resets the
        ' field, so the next call creates a fresh window.
        If _SEOInformerToolWindow Is Nothing Then
            createSEOToolWindow()
        End If
        _SEOInformerToolWindow.Visible = True
    End Sub

    Private Sub createSEOToolWindow()
        Try
            Dim userControl As Object
            ' The fourth argument names the control type hosted from this assembly. The created
            ' instance is returned through userControl.
            _SEOInformerToolWindow = CType(_applicationObject.Windows, Windows2).CreateToolWindow2(_addInInstance, System.Reflection.Assembly.GetExecutingAssembly().Location, "SEOInformerControl", "SEO Informer", Constants.SEOToolWinGuid, userControl)

            _SEOInformerToolWindow.IsFloating = False
            ' A failure to set the tab picture is ignored, and the window stays usable without the
            ' icon.
            Try
                Dim bmp As Bitmap = My.Resources.Application_Icon
                _SEOInformerToolWindow.SetTabPicture(bmp.GetHbitmap)
            Catch ex As Exception

            End Try
            _SEOInformerControl = CType(userControl, SEOInformerControl)

            ' The control receives this Connect instance so it can call back into the URL and
            ' project helpers.
            _SEOInformerControl.Initialize(Me)
        Catch ex As Exception
            MsgBox("Exception: " + ex.ToString)
        End Try
    End Sub

    Public Sub showMetaManagerToolWindow()
        Try
            If _MetaManagerToolWindow Is Nothing Then
                createMetaManagerToolWindow()
            End If
            _MetaManagerToolWindow.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub RefreshMetaManagerToolWindow()
        ' _MetaManagerControl is Nothing until showMetaManagerToolWindow has created the window,
        ' so this must not be called before that.
        _MetaManagerControl.RefreshToolWindow(True)
    End Sub

    Public Sub ShowKeywordResearchToolWindow()
        Try
            If _KeywordResearchToolWindow Is Nothing Then
                createKeywordResearchToolWindow()
            End If
            _KeywordResearchToolWindow.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub createKeywordResearchToolWindow()
        Try
            Dim userControl As Object
            _KeywordResearchToolWindow = CType(_applicationObject.Windows, Windows2).CreateToolWindow2(_addInInstance, System.Reflection.Assembly.GetExecutingAssembly().Location, "keywordResearchControl", "Research Keywords", Constants.KeywordResearchToolWinGuid, userControl)
            _KeywordResearchToolWindow.IsFloating = False
            _KeywordResearchToolWindow.Linkable = False
            _KeywordResearchControl = CType(userControl, keywordResearchControl)
            _KeywordResearchControl.Initialize(Me)
        Catch ex As Exception
            MsgBox("Exception: " + ex.ToString)
        End Try
    End Sub

    Private Sub createMetaManagerToolWindow()
        Try
            Dim userControl As Object
            _MetaManagerToolWindow = CType(_applicationObject.Windows, Windows2).CreateToolWindow2(_addInInstance, System.Reflection.Assembly.GetExecutingAssembly().Location, "MetaManagerControl", "Metadata Manager", Constants.MetaManagerToolWinGuid, userControl)
            _MetaManagerToolWindow.IsFloating = False
            _MetaManagerToolWindow.Linkable = False
            _MetaManagerControl = CType(userControl, MetaManagerControl)
            _MetaManagerControl.Initialize(Me)
        Catch ex As Exception
            MsgBox("Exception: " + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The meta manager control is destroyed before its window closes. Both tool window fields are
    ''' cleared so that they are recreated for the next solution. The keyword research window is not
    ''' touched and survives a solution close.
    ''' </summary>
    Private Sub solutionEvents_AfterClosing() Handles _solutionEvents.AfterClosing
        If Not IsNothing(_MetaManagerControl) Then
            _MetaManagerControl.Destroy()
        End If
        If Not (IsNothing(_MetaManagerToolWindow)) Then
            _MetaManagerToolWindow.Close(vsSaveChanges.vsSaveChangesNo)
        End If
        _MetaManagerToolWindow = Nothing
        If Not IsNothing(_SEOInformerToolWindow) Then
            _SEOInformerToolWindow.Close(vsSaveChanges.vsSaveChangesNo)
        End If
        _SEOInformerToolWindow = Nothing
    End Sub

    Public ReadOnly Property ApplicationObject() As DTE2
        Get
            Return _applicationObject
        End Get
    End Property

    Public Sub BrowseURL(ByVal url As String)
        ' The "nav" command opens the address in the IDE's browser. The quotes keep a path
        ' containing spaces as a single argument.
        ApplicationObject.DTE.ExecuteCommand("nav", String.Format("""{0}""", url))
    End Sub

    ''' <summary>
    ''' The temporary file is created once for each Connect instance, so every preview through
    ''' Browse(html) overwrites the last one.
    ''' </summary>
    Dim _tempFileName As String = Nothing
    Public Sub Browse(ByVal html As String, ByVal filename As String)
        ' Write or navigation errors are swallowed, so a failed write shows nothing and reports
        ' nothing. The writer is closed even when the write fails.
        Try
            Using wr As IO.StreamWriter = New IO.StreamWriter(filename)
                wr.Write(html)
            End Using
            BrowseURL(filename)
        Catch ex As Exception

        End Try
    End Sub

    Public Sub Browse(ByVal html As String)
        If _tempFileName Is Nothing Then
            ' GetTempFileName creates an empty file in the temp folder. Only its path is kept
            ' here.
            _tempFileName = IO.Path.GetTempFileName
        End If
        Browse(html, _tempFileName)
    End Sub

    ''' <summary>
    ''' Only a project whose Object is a VSWebSite has a server to start. Any other project, or no
    ''' project, is skipped silently.
    ''' </summary>
    Friend Sub EnsureWebServerIsRunning()
        Try
            Dim prj As Project = GetProject()
            'Make sure the web server is started.
            If prj IsNot Nothing AndAlso prj.Object IsNot Nothing _
                AndAlso TypeOf prj.Object Is VsWebSite.VSWebSite Then
                Dim app As VsWebSite.VSWebSite = CType(prj.Object, VsWebSite.VSWebSite)
                app.EnsureServerRunning()
            End If
        Catch ex As System.Exception
            'suppress errors / not required for xp
        End Try
    End Sub

    Friend Function UsingVSWebServer() As Boolean
        Dim value As Object = getProjectProperty("EnableVsWebServer")
        ' An absent property counts as False.
        Return value IsNot Nothing AndAlso CBool(value)
    End Function

    Friend Function getProjectProperty(ByVal propertyname As String) As Object
        ' Property names are matched without regard to case, and the first match wins. Nothing
        ' means the property is absent. A web project must be open, because prj is not checked for
        ' Nothing.
        propertyname = propertyname.ToLower()
        Dim prj As Project = GetProject()
        For Each p As [Property] In prj.Properties
            If p.Name.ToLower = propertyname Then
                Return p.Value
            End If
        Next
        Return Nothing  'not found
    End Function

    Friend Function GetProject() As Project
        Dim prj As Project = Nothing
        ' With a single web project it is used directly. Otherwise the first web project in
        ' solution order is taken. If there is none, the result is Nothing.
        If Me.ApplicationObject.Solution.Projects.Count = 1 AndAlso Me.ApplicationObject.Solution.Projects.Item(1).Kind = Constants.projectKindWeb Then
            prj = Me.ApplicationObject.Solution.Projects.Item(1)
        Else
            For Each project As EnvDTE.Project In Me.ApplicationObject.Solution.Projects
                If project.Kind = Constants.projectKindWeb Then
                    prj = project
                    Exit For
                End If
            Next
        End If
        Return prj
    End Function

    Friend Function GetSolution() As Solution
        Return Me.ApplicationObject.Solution
    End Function

    Public Function getOpenProjectDocuments() As List(Of Document)
        Dim prj As Project = GetProject()
        Dim documents As List(Of Document) = New List(Of Document)
        For Each item As ProjectItem In prj.ProjectItems
            ' Only items that have a Document of the ASPX kind are collected. Items of the second
            ' kind are searched recursively as containers.
            If item.Kind = EnvDTE.Constants.vsProjectItemKindPhysicalFile AndAlso item.Document IsNot Nothing AndAlso item.Document.Kind = Constants.documentKindASPX Then
                documents.Add(item.Document)
            ElseIf item.Kind = EnvDTE.Constants.vsProjectItemKindPhysicalFolder Then
                AddDocumentsForFolder(item, documents)
            End If
        Next
        Return documents
    End Function

    ''' <summary>
    ''' Returns an empty string when FullPath is missing or cannot be read, so callers must handle
    ''' "".
    ''' </summary>
    Public Function ProjectPath() As String

        Try
            Dim pathProperty As Object = getProjectProperty("FullPath")
            If Not pathProperty Is Nothing Then
                Return CStr(pathProperty)
            End If
        Catch ex As Exception

        End Try
        Return String.Empty
    End Function

    Public Function getProjectFileNames() As List(Of String)
        Dim prj As Project = GetProject()
        Dim documents As List(Of String) = New List(Of String)
        For Each item As ProjectItem In prj.ProjectItems
            If item.Kind = EnvDTE.Constants.vsProjectItemKindPhysicalFile Then
                AddIfWebPage(documents, item)
            ElseIf item.Kind = EnvDTE.Constants.vsProjectItemKindPhysicalFolder Then
                AddFileNamesForFolder(item, documents)
            End If
        Next
        Return documents
    End Function

    Private Sub AddFileNamesForFolder(ByVal folder As ProjectItem, ByVal filenames As List(Of String))
        For Each item As ProjectItem In folder.ProjectItems
            If item.Kind = EnvDTE.Constants.vsProjectItemKindPhysicalFolder Then
                AddFileNamesForFolder(item, filenames)
            ElseIf item.Kind = EnvDTE.Constants.vsProjectItemKindPhysicalFile Then
                AddIfWebPage(filenames, item)
            End If
        Next
    End Sub

    Private Sub AddIfWebPage(ByVal filenames As List(Of String), ByVal fileItem As ProjectItem)
        Dim name As String = fileItem.Name.ToLower
        ' The endings are compared in lower case. Only .aspx, .asp and .htm count, and .html does
        ' not.
        If name.EndsWith(".aspx") OrElse name.EndsWith(".asp") OrElse name.EndsWith(".htm") Then
            Try
                ' FileNames is indexed from 1. An item whose URL cannot be built is skipped rather
                ' than aborting the list.
                Dim link As String = Me.getRelativeURL(fileItem.FileNames(1))
                If Not String.IsNullOrEmpty(link) Then
                    filenames.Add(link)
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Public Sub SetActiveDocument(ByVal filename As String)
        ' A file that is not open is opened. An open file is activated only if it appears among
        ' the project's ASPX documents, matched by full path without regard to case. Otherwise
        ' nothing happens.
        If _applicationObject.ItemOperations.IsFileOpen(filename, EnvDTE.Constants.vsViewKindAny) = False Then
            _applicationObject.ItemOperations.OpenFile(filename, EnvDTE.Constants.vsViewKindAny)
        Else
            For Each d As Document In getOpenProjectDocuments()
                If d.FullName.ToLower = filename.ToLower Then
                    d.Activate()
                    Return
                End If
            Next
        End If
    End Sub

    Public Function GetFileName(ByVal relativeUrl As String) As String
        Dim ret As String = relativeUrl
        ' With ProjectPath "C:\site", "~/pages/a.aspx" becomes "C:\site\pages\a.aspx".
        If ret.StartsWith("~") Then ret = ret.Substring(1)
        ret = ProjectPath() + ret
        ret = ret.Replace("/", "\")
        Return ret
    End Function

    Public Function getActiveDocument() As Document
        Return ApplicationObject.DTE.ActiveDocument
    End Function

    Friend Function getURL(ByVal doc As Document) As String
        ' Throws when there is no document, rather than returning an empty URL.
        If doc Is Nothing Then Throw New System.Exception("Unable to retrieve URL. No document is selected")

        Dim root As String = Me.getBaseURL()
        ' The trailing slash is dropped because the relative part keeps its leading "/". This
        ' avoids a double slash.
        If root.EndsWith("/") Then root = root.Substring(0, root.Length - 1)
        Dim relative As String = Me.getRelativeURL(doc)
        ' "~/pages/a.aspx" becomes "/pages/a.aspx", which is appended to the base URL.
        relative = relative.Substring(1) 'starts with ~
        Return root + relative
    End Function

    Friend Function getBaseURL() As String
        Dim result As String = String.Empty
        Try
            Dim retVal As Object = getProjectProperty("BrowseURL")

            If Not retVal Is Nothing Then
                result = CStr(retVal)
            End If

        Catch ex As Exception
            ' Any failure reading the property is rethrown with a message the user can act on.
            Throw New System.Exception("Unable to retrieve URL. Error Accessing BrowseURL Project Property. " & ControlChars.CrLf & ex.Message)
        End Try

        ' An empty BrowseURL is treated as an error. The message mentions the external web server
        ' option when the built-in server is off.
        If String.IsNullOrEmpty(result) Then
            Dim errMsg As String = "Unable to retrieve URL since Project's BrowseURL property is NULL. Please check your Project Properties"

            If Me.UsingVSWebServer = False Then
                errMsg = errMsg & " (You have selected the option to use an external web server.)"
            End If

            Throw New System.Exception(errMsg)
        End If

        Return result
    End Function

    Friend Function getRelativeURL(ByVal doc As Document) As String
        Dim appPath As String = getProjectProperty("FullPath").ToString()
        Return getRelativeURL(appPath, doc)
    End Function

    Friend Function getRelativeURL(ByVal appPath As String, ByVal doc As Document) As String
        If doc Is Nothing Then Return String.Empty

        Dim filePath As String = doc.FullName
        ' The document must lie under appPath. The + 1 skips the separator, so "C:\site" and
        ' "C:\site\pages\a.aspx" give "~/pages/a.aspx".
        Dim relativePath As String = filePath.Substring(appPath.Length + 1)
        relativePath = relativePath.Replace("\", "/")

        Return "~/" & relativePath
    End Function

    Friend Function getRelativeURL(ByVal fileName As String) As String
        Dim result As New StringBuilder()
        ' This test is case-sensitive. A file name without ".asp" or ".htm" returns "", which
        ' callers skip.
        If fileName.Contains(".asp") OrElse fileName.Contains(".htm") Then
            result.Append(fileName)
            ' Every occurrence of the project path is removed, so "C:\site\pages\a.aspx" becomes
            ' "~/pages/a.aspx".
            result.Replace(ProjectPath(), String.Empty)
            result.Replace("\", "/")
            result.Insert(0, "~")
        End If
        Return result.ToString
    End Function

    Friend Sub LoadSeoInformerControl(ByVal relativePath As String)
        If Not IsNothing(_SEOInformerToolWindow) Then
            ' Does nothing until the SEO window exists. Every "~" is removed, so "~/a.aspx" is
            ' appended to the base URL as "/a.aspx".
            Dim url As String = getBaseURL() & relativePath.Replace("~", "")
            _SEOInformerToolWindow.Visible = True
            _SEOInformerControl.SetCurrentDocument(url, relativePath, True)
        End If
    End Sub

    Private Sub AddDocumentsForFolder(ByVal folder As ProjectItem, ByVal documents As List(Of Document))
        For Each item As ProjectItem In folder.ProjectItems
            ' Containers are searched at any depth. The same ASPX document filter applies as at
            ' the top level.
            If item.Kind = EnvDTE.Constants.vsProjectItemKindPhysicalFolder Then
                AddDocumentsForFolder(item, documents)
            ElseIf item.Kind = EnvDTE.Constants.vsProjectItemKindPhysicalFile AndAlso item.Document IsNot Nothing AndAlso item.Document.Kind = Constants.documentKindASPX Then
                documents.Add(item.Document)
            End If
        Next
    End Sub
End Class
