' Stores SEO entries as attributes of elements in one XML file, each keyed by a url attribute.
' Initialize picks the file, and getSEOItems loads it once into a cached list. The lookup, update,
' delete and insert methods all work on that list, and each change rewrites the whole file through
' save. Setting XMLFile drops the cache so the next read loads the new file.
Imports System.IO
Imports System.Xml
Imports System.Web
Imports System.Collections.Specialized

Public Class XMLSEOProvider
    Inherits SEOProvider

    Private _description As String
    Private _applicationName As String
    Private _xmlFile As String
    ''' <summary>
    ''' Nothing until the first read. It becomes Nothing again after a failed read or a new XMLFile,
    ''' which forces getSEOItems to reload.
    ''' </summary>
    Private _SEOItems As List(Of SEOItem)

    Private _xmlFileModified As DateTime = New DateTime

    Public Overrides Sub Initialize(ByVal name As String, ByVal config As System.Collections.Specialized.NameValueCollection)
        If String.IsNullOrEmpty(name) Then
            name = "XMLSEOProvider"
        End If

        ' ProviderBase.Initialize takes the description out of config, so it is read first.
        Dim configured As String = If(config Is Nothing, Nothing, config("description"))
        ' With a Nothing config, as SEOData passes, base initialization is skipped and every
        ' setting takes its default below.
        If Not config Is Nothing Then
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
        ' Outside a request the exception is swallowed and the name stays as configured, so file
        ' access resolves it against the process's current directory.
        Try
            If Not IsNothing(HttpContext.Current) AndAlso Not IsNothing(HttpContext.Current.Request) Then
                ' A relative name such as SEO.config becomes a path under the application root.
                ' Path.Combine returns a rooted configured path unchanged.
                _xmlFile = Path.Combine(HttpContext.Current.Request.PhysicalApplicationPath, _xmlFile)
            End If
        Catch ex As Exception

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


    Public Property XMLFile() As String
        Get
            Return _xmlFile
        End Get
        Set(ByVal value As String)
            ' The cache is cleared so the next getSEOItems reads the new file. SEOData sets this
            ' after Initialize, replacing the combined path.
            _SEOItems = Nothing
            _xmlFile = value
        End Set
    End Property


    Public Overrides Function getSEOItem(ByVal URL As String) As SEOItem
        Dim items As List(Of SEOItem) = getSEOItems()
        If Not items Is Nothing Then
            For Each item As SEOItem In items
                ' Matching ignores case, so ~/Default.aspx finds an entry stored as
                ' ~/default.aspx, and the first match wins.
                If item.URL.ToLower = URL.ToLower Then
                    Return item
                End If
            Next
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads the file on the first call only and returns the same list afterwards. A missing file
    ''' gives an empty list; a read error is thrown and nothing is kept, so no save can rewrite the
    ''' file from a part of it.
    ''' </summary>
    Public Overrides Function getSEOItems() As List(Of SEOItem)
        If _SEOItems Is Nothing Then
            _SEOItems = New List(Of SEOItem)

            ' An empty file holds no entries, like a missing one.
            If File.Exists(Me._xmlFile) AndAlso New FileInfo(Me._xmlFile).Length > 0 Then
                Dim xmlreader As XmlReader = Nothing

                Try
                    xmlreader = XmlReader.Create(Me._xmlFile)
                    ' This positions the reader on the root element, so the first Read moves
                    ' inside it and the root's own attributes never form an entry.
                    xmlreader.MoveToContent()
                    Do While xmlreader.Read()
                        ' Every element with a url attribute, at any depth, becomes an entry.
                        ' Elements without a url are skipped.
                        If xmlreader.IsStartElement AndAlso xmlreader.HasAttributes Then
                            Dim url As String = xmlreader.GetAttribute("url")
                            If Not String.IsNullOrEmpty(url) Then
                                Dim item As New SEOItem(url)

                                ' Each attribute, url included, is copied under its own name. For
                                ' example, <page url="~/a.aspx" page-title="A"/> gives an item
                                ' with the keys url and page-title.
                                While xmlreader.MoveToNextAttribute
                                    item(xmlreader.Name) = xmlreader.Value
                                End While

                                _SEOItems.Add(item)
                            End If
                        End If
                    Loop
                Catch
                    _SEOItems = Nothing
                    Throw
                Finally
                    If Not xmlreader Is Nothing Then
                        xmlreader.Close()
                    End If
                End Try
            End If
        End If
        Return _SEOItems
    End Function


    Public Overrides Sub UpdateSEOItem(ByVal Item As SEOItem)
        ' getSEOItem loads the cache, so _SEOItems is set before it is used below.
        Dim _item As SEOItem = getSEOItem(Item.URL)

        If _item Is Nothing Then
            ' An unknown URL is stored as the given object itself.
            _SEOItems.Add(Item)
        Else
            ' Only these four properties are copied, so other keys on Item do not reach the stored
            ' entry.
            With _item
                .MetaDescription = Item.MetaDescription
                .Title = Item.Title
                .OptimizationKeywords = Item.OptimizationKeywords
                .MetaKeywords = Item.MetaKeywords
            End With
        End If

        Me.save()
    End Sub

    Public Overrides Sub DeleteSEOItem(ByVal url As String)
        For Each item As SEOItem In getSEOItems()
            ' Unlike in getSEOItem, this comparison is case-sensitive.
            If item.URL = url Then
                _SEOItems.Remove(item)
                ' Leaving right after Remove avoids continuing to enumerate a list that has just
                ' changed, which would throw.
                Exit For
            End If
        Next
        ' The file is rewritten even when no entry matched.
        Me.save()
    End Sub

    Public Overrides Sub InsertSEOItem(ByVal item As SEOItem)
        ' A duplicate URL, compared without regard to case, is refused with an exception and the
        ' file is left as it was.
        If getSEOItem(item.URL) Is Nothing Then
            getSEOItems.Add(item)
            Me.save()
        Else
            Throw New Exception("Unable to add SEO Item because one already exists in XML File")
        End If
    End Sub

    ''' <summary>
    ''' Writes a pages root with one page element per item that has a URL. Empty values are left
    ''' out, so clearing a field drops its attribute. A write error is thrown to the caller.
    ''' </summary>
    Private Sub save()
        ' If the file was never read there is nothing in memory to write, so the file is left
        ' untouched.
        If Not _SEOItems Is Nothing Then
            Dim xmlwriter As XmlWriter = Nothing
            Dim settings As New XmlWriterSettings

            settings.Indent = True
            settings.IndentChars = vbTab
            ' Closing the writer also closes the file it opened.
            settings.CloseOutput = True

            Try
                xmlwriter = XmlWriter.Create(Me._xmlFile, settings)
                xmlwriter.WriteStartElement("pages")
                For Each seoItem As SEOItem In _SEOItems
                    If Not String.IsNullOrEmpty(seoItem.URL) Then
                        xmlwriter.WriteStartElement("page")
                        ' Every key, url included, is written as an attribute, which is the form
                        ' getSEOItems reads back.
                        For Each k As String In seoItem.Keys
                            Dim v As String = seoItem(k)
                            If Not String.IsNullOrEmpty(v) Then
                                xmlwriter.WriteAttributeString(k, v)
                            End If
                        Next
                        xmlwriter.WriteEndElement()
                    End If
                Next
                xmlwriter.WriteEndElement()
                xmlwriter.Flush()
            Finally
                If Not xmlwriter Is Nothing Then
                    xmlwriter.Close()
                End If
            End Try
        End If
    End Sub


End Class
