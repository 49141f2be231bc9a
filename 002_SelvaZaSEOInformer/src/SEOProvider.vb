' Defines an SEO storage provider on the .NET provider model and implements it over one XML file.
' SEOProvider declares the CRUD operations, SEOProvidersCollection accepts only SEOProvider
' instances, and SEOProviderSection describes the configuration section that lists providers and
' names the default. XMLSEOProvider loads every page entry into an in-memory list on first read
' and answers lookups from that list. After each insert, update or delete it rewrites the whole
' file from the list. Initialize has to run before use so that the file path is set.
Imports System.Configuration
Imports System.Configuration.Provider
Imports System.IO
Imports System.Web
Imports System.Xml

Public MustInherit Class SEOProvider
    Inherits ProviderBase

    Public MustOverride ReadOnly Property ApplicationName() As String
    Public MustOverride Function getSEOItem(ByVal URL As String) As SEOItem
    Public MustOverride Function getSEOItems() As List(Of SEOItem)
    Public MustOverride Sub UpdateSEOItem(ByVal Item As SEOItem)
    Public MustOverride Sub DeleteSEOItem(ByVal url As String)
    Public MustOverride Sub InsertSEOItem(ByVal Item As SEOItem)
End Class

''' <summary>
''' Add rejects Nothing with ArgumentNullException and any other provider type with
''' ArgumentException, so the indexer's cast cannot fail. An unknown name gives Nothing.
''' </summary>
Public Class SEOProvidersCollection
    Inherits ProviderCollection


    Default Public Overloads ReadOnly Property SEOProvider(ByVal name As String) As SEOProvider
        Get
            Dim o As Object = MyBase.Item(name)
            If o IsNot Nothing Then
                Return CType(o, SEOProvider)
            End If

            Return Nothing
        End Get
    End Property

    Public Overrides Sub Add(ByVal provider As System.Configuration.Provider.ProviderBase)
        If provider Is Nothing Then Throw New ArgumentNullException("provider")

        If Not TypeOf provider Is SEOProvider Then Throw New ArgumentException("Invalid provider type", "provider")

        MyBase.Add(provider)
    End Sub
End Class

''' <summary>
''' When given, defaultProvider must be at least one character long. When absent, it falls back to
''' "XMLSEOProvider".
''' </summary>
Public Class SEOProviderSection
    Inherits ConfigurationSection

    <ConfigurationProperty("providers")> Public ReadOnly Property Providers() As ProviderSettingsCollection
        Get
            Return CType(Me("providers"), ProviderSettingsCollection)
        End Get
    End Property

    <ConfigurationProperty("defaultProvider", DefaultValue:="XMLSEOProvider"), StringValidator(MinLength:=1)> _
       Public Property DefaultProvider() As String
        Get
            Return CType(Me("defaultProvider"), String)
        End Get
        Set(ByVal value As String)
            Me("defaultProvider") = value
        End Set
    End Property
End Class

''' <summary>
''' Items stay cached in _SEOItems until XMLFile is reassigned. The file changes only through save,
''' which serialises that cache.
''' </summary>
Public Class XMLSEOProvider
    Inherits SEOProvider

    Private _description As String
    Private _applicationName As String
    Private _xmlFile As String
    Private _SEOItems As List(Of SEOItem)
    Private _xmlFileModified As New DateTime()


#Region "Properites"

    ''' <summary>
    ''' Accepts a config of Nothing, as SEOData passes it. In that case the base initialization is
    ''' skipped and the description, application name and file name all take their defaults.
    ''' </summary>
    Public Overrides Sub Initialize(ByVal name As String, ByVal config As System.Collections.Specialized.NameValueCollection)
        If String.IsNullOrEmpty(name) Then name = "XMLSEOProvider"

        ' ProviderBase.Initialize takes the description out of config, so it is read first.
        Dim configured As String = If(config Is Nothing, Nothing, config("description"))
        If config IsNot Nothing Then
            MyBase.Initialize(name, config)
        End If

        If String.IsNullOrEmpty(configured) Then
            _description = "XML SEO Provider. Uses SEO.config"
        Else
            _description = configured
        End If

        If config Is Nothing OrElse String.IsNullOrEmpty(config("ApplicationName")) Then
            _applicationName = "/"
        Else
            _applicationName = config("ApplicationName")
        End If

        If config Is Nothing OrElse String.IsNullOrEmpty(config("xmlFile")) Then
            _xmlFile = "SEO.config"
        Else
            _xmlFile = config("xmlFile")
        End If

        ' Inside a web request, a relative file name is resolved against the application's
        ' physical folder, so "SEO.config" under "C:\site\" becomes "C:\site\SEO.config".
        ' Path.Combine leaves a rooted name unchanged. Outside a request, or on any exception
        ' here, the path stays as configured.
        Try
            If Not IsNothing(HttpContext.Current) AndAlso Not IsNothing(HttpContext.Current.Request) Then
                _xmlFile = Path.Combine(HttpContext.Current.Request.PhysicalApplicationPath, _xmlFile)
            End If
        Catch ex As Exception
            ' Nothing
        End Try
    End Sub

    Public Overrides ReadOnly Property Description() As String
        Get
            Return _description
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationName() As String
        Get
            Return _applicationName
        End Get
    End Property

    ''' <summary>
    ''' Dropping the cache makes the next read load the new file instead of saving old entries into
    ''' it.
    ''' </summary>
    Public Property XMLFile() As String
        Get
            Return _xmlFile
        End Get
        Set(ByVal value As String)
            _SEOItems = Nothing
            _xmlFile = value
        End Set
    End Property
#End Region

#Region "Functions"

    ''' <summary>
    ''' Both sides are lowercased, so "/About.aspx" matches "/about.aspx". The cached object itself
    ''' is returned, not a copy.
    ''' </summary>
    Public Overrides Function getSEOItem(ByVal URL As String) As SEOItem
        Dim SEOItems As List(Of SEOItem) = getSEOItems()
        If SEOItems IsNot Nothing Then
            For Each Item As SEOItem In SEOItems
                If Item.URL.ToLower = URL.ToLower Then Return Item
            Next
        End If
        Return Nothing
    End Function


    ''' <summary>
    ''' A missing file gives an empty list. A read error is thrown and nothing is cached, so no save
    ''' can rewrite the file from the items parsed before it.
    ''' </summary>
    Public Overrides Function getSEOItems() As System.Collections.Generic.List(Of SEOItem)
        ' Loads only while the cache is empty. Later calls return the same list, which
        ' InsertSEOItem adds to directly.
        If _SEOItems Is Nothing Then
            _SEOItems = New List(Of SEOItem)
            ' An empty file holds no entries, like a missing one.
            If File.Exists(_xmlFile) AndAlso New FileInfo(_xmlFile).Length > 0 Then
                Dim reader As XmlReader = Nothing
                Try
                    reader = XmlReader.Create(_xmlFile)

                    ' Read moves past the root element after MoveToContent, so the root's
                    ' attributes are never examined. Every later element with a non-empty url
                    ' attribute, whatever its name or depth, becomes an item holding all its
                    ' attributes, trimmed. For example, <page url="/a" page-title="A"/> yields the
                    ' keys url and page-title.
                    reader.MoveToContent()
                    While (reader.Read())
                        ' If the node is a page, put it in the SEO Item Collection
                        If reader.IsStartElement AndAlso reader.HasAttributes Then
                            Dim url As String = reader.GetAttribute("url")

                            If Not String.IsNullOrEmpty(url) Then
                                Dim Item As New SEOItem(url)

                                ' add all of the other attributes of the page to the SEO Item
                                While reader.MoveToNextAttribute
                                    Item.Attribute(reader.Name) = reader.Value

                                End While
                                _SEOItems.Add(Item)
                            End If
                        End If
                    End While
                Catch ex As Exception
                    _SEOItems = Nothing
                    Throw
                Finally
                    If reader IsNot Nothing Then reader.Close()
                End Try
            End If
        End If
        Return _SEOItems
    End Function

    ''' <summary>
    ''' getSEOItem loads the cache first, so _SEOItems is set before the Add. For a known URL, only
    ''' the four named fields are copied onto the cached item. A field missing from the passed item
    ''' copies as an empty string, which save then omits.
    ''' </summary>
    Public Overrides Sub UpdateSEOItem(ByVal Item As SEOItem)


        Dim current As SEOItem = getSEOItem(Item.URL)
        If current Is Nothing Then
            _SEOItems.Add(Item)
        Else
            With current
                .MetaDescription = Item.MetaDescription
                .Title = Item.Title
                .OptimizationKeywords = Item.OptimizationKeywords
                .MetaKeywords = Item.MetaKeywords
            End With
        End If
        save()
    End Sub

    ''' <summary>
    ''' Matches the URL exactly, with case, unlike getSEOItem, and saves even when nothing matched.
    ''' Exit For is needed because continuing a For Each after removing from its list would throw.
    ''' </summary>
    Public Overrides Sub DeleteSEOItem(ByVal url As System.String)
        For Each Item As SEOItem In getSEOItems()
            If Item.URL = url Then
                _SEOItems.Remove(Item)
                Exit For
            End If
        Next
        save()
    End Sub

    ''' <summary>
    ''' Duplicates are checked with the case-insensitive lookup, so "/A" cannot be inserted beside
    ''' "/a".
    ''' </summary>
    Public Overrides Sub InsertSEOItem(ByVal item As SEOItem)
        Dim existing As SEOItem = getSEOItem(item.URL)
        If existing Is Nothing Then
            getSEOItems.Add(item)
            save()
        Else
            Throw New Exception("Unable to add SEO Item because one already exists in XML File")
        End If
    End Sub


    ''' <summary>
    ''' Rewrites the whole file from the cache, skipping items without a URL and empty attribute
    ''' values. A write error is thrown to the caller.
    ''' </summary>
    Private Sub save()
        ' Until the cache has been loaded there is nothing to write, and the file is left
        ' untouched.
        If _SEOItems Is Nothing Then Exit Sub

        Dim writer As XmlWriter = Nothing
        Dim settings As New XmlWriterSettings()
        settings.Indent = True
        settings.IndentChars = vbTab
        settings.CloseOutput = True

        Try
            ' XmlWriter.Create replaces the existing file, and with CloseOutput set, closing the
            ' writer also releases the file. An item with url "/a" and title "A" becomes <page
            ' url="/a" page-title="A" />.
            writer = XmlWriter.Create(_xmlFile, settings)

            ' Build Xml with writer.
            writer.WriteStartElement("pages")
            For Each Item As SEOItem In _SEOItems
                If Not String.IsNullOrEmpty(Item.URL) Then
                    writer.WriteStartElement("page")
                    For Each key As String In Item.Keys
                        Dim value As String = Item.Attribute(key)
                        If Not String.IsNullOrEmpty(value) Then writer.WriteAttributeString(key, value)
                    Next
                    writer.WriteEndElement()
                End If
            Next
            writer.WriteEndElement()
            writer.Flush()
        Finally
            If writer IsNot Nothing Then writer.Close()
        End Try
    End Sub

#End Region

End Class
