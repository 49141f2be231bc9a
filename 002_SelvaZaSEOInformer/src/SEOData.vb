' Gives URL-keyed read and write access to each page's title, meta description, meta keywords and
' optimization keywords, stored through an SEOProvider that is always the XML-file provider here.
' The provider is created lazily on first use, unless the path constructor has already set it up.
' Each getter looks the page up and falls back to an empty string. Each setter inserts a new
' SEOItem for an unknown URL or updates the existing one, and both paths make the provider rewrite
' its file. The keyword helpers keep optimization keywords as one comma-separated string, primary
' word first, and parse it back into a list.
Imports System.Text

Public Class SEOData

    Public Const seo_informer_meta_description As String = "seo_informer_meta_description"
    Public Const seo_informer_meta_keywords As String = "seo_informer_meta_keywords"
    Public Const seo_informer As String = "seo_informer"

    ''' <summary>
    ''' Stays Nothing until the path constructor or the Provider property fills it.
    ''' </summary>
    Private _provider As SEOProvider = Nothing

    Public Sub New()
        ' Nothing
    End Sub

    ''' <summary>
    ''' XMLFile is assigned after Initialize, so this path is used exactly as given, without the web
    ''' application folder that Initialize would prepend to the default name.
    ''' </summary>
    Public Sub New(ByVal xmlConfigFilePath As String)
        LoadProvider(xmlConfigFilePath)
    End Sub

#Region "Properties"

    ''' <summary>
    ''' This is the default property, so data(url) reads or writes the raw comma-separated keyword
    ''' string. Every assignment rewrites the whole XML file, whether it inserts a new item or
    ''' updates an existing one.
    ''' </summary>
    Default Public Property OptimizationKeywords(ByVal url As String) As String
        Get
            Dim Item As SEOItem = GetSEOItem(url)
            If Item IsNot Nothing Then Return Item.OptimizationKeywords
            Return String.Empty
        End Get
        Set(ByVal value As String)
            Dim Item As SEOItem = GetSEOItem(url)
            If Item Is Nothing Then
                Item = New SEOItem(url)
                Item.OptimizationKeywords = value
                Provider.InsertSEOItem(Item)
            Else
                Item.OptimizationKeywords = value
                Provider.UpdateSEOItem(Item)
            End If
        End Set
    End Property

    Public Property MetaKeywords(ByVal url As String) As String
        Get
            Dim Item As SEOItem = GetSEOItem(url)
            If Item IsNot Nothing Then Return Item.MetaKeywords
            Return String.Empty
        End Get
        Set(ByVal value As String)
            Dim Item As SEOItem = GetSEOItem(url)
            If Item Is Nothing Then
                Item = New SEOItem(url)
                Item.MetaKeywords = value
                Provider.InsertSEOItem(Item)
            Else
                Item.MetaKeywords = value
                Provider.UpdateSEOItem(Item)
            End If


        End Set
    End Property

    ''' <summary>
    ''' An empty value is kept in memory but left out of the file, because save writes no empty
    ''' attributes.
    ''' </summary>
    Public Property MetaDescription(ByVal url As String) As String
        Get
            Dim Item As SEOItem = GetSEOItem(url)
            If Item IsNot Nothing Then Return Item.MetaDescription
            Return String.Empty
        End Get
        Set(ByVal value As String)
            Dim Item As SEOItem = GetSEOItem(url)
            If Item Is Nothing Then
                Item = New SEOItem(url)
                Item.MetaDescription = value
                Provider.InsertSEOItem(Item)
            Else
                Item.MetaDescription = value
                Provider.UpdateSEOItem(Item)
            End If


        End Set
    End Property

    Public Property Title(ByVal url As String) As String
        Get
            Dim Item As SEOItem = GetSEOItem(url)
            If Item IsNot Nothing Then Return Item.Title
            Return String.Empty
        End Get
        Set(ByVal value As String)
            Dim Item As SEOItem = GetSEOItem(url)
            If Item Is Nothing Then
                Item = New SEOItem(url)
                Item.Title = value
                Provider.InsertSEOItem(Item)
            Else
                Item.Title = value
                Provider.UpdateSEOItem(Item)
            End If
        End Set
    End Property

#End Region

#Region "CRUD"
    ''' <summary>
    ''' Returns the provider's cached instance, matched on URL regardless of case, or Nothing.
    ''' Changes made to that instance reach the file only when a later change saves.
    ''' </summary>
    Public Function GetSEOItem(ByVal url As String) As SEOItem
        Return Provider.getSEOItem(url)
    End Function

    Public Function GetSEOItems() As System.Collections.Generic.List(Of SEOItem)
        Return Provider.getSEOItems
    End Function

    Public Function GetSEOItems(ByVal pageIndex As Integer, ByVal pageSize As Integer, ByRef totalRecords As Integer) As System.Collections.Generic.List(Of SEOItem)
        Return Provider.getSEOItems
    End Function

    Public Sub UpdateSEOItem(ByVal item As SEOItem)
        Provider.UpdateSEOItem(item)
    End Sub

    Public Sub DeleteSEOItem(ByVal url As String)
        Provider.DeleteSEOItem(url)
    End Sub

    Public Sub DeleteSEOItem(ByVal item As SEOItem)
        DeleteSEOItem(item.URL)
    End Sub

    Public Sub InsertSEOItem(ByVal item As SEOItem)
        Provider.InsertSEOItem(item)
    End Sub
#End Region

    ''' <summary>
    ''' Blank input is ignored. A primary word is moved or inserted to the front. A secondary word
    ''' is appended unless it is already listed, compared case-sensitively. Example: with "a,b,c"
    ''' stored, adding "c" as primary stores "c,a,b", and adding "d" as secondary stores "a,b,c,d".
    ''' </summary>
    Public Sub AddPageWord(ByVal pageUrl As String, ByVal pageWord As String, ByVal primaryWord As Boolean)
        If Not String.IsNullOrEmpty(pageWord) Then pageWord = pageWord.Trim()
        If String.IsNullOrEmpty(pageWord) Then Exit Sub

        Dim words As List(Of String) = GetOptimizationKeywords(pageUrl)

        If Not primaryWord AndAlso words.Contains(pageWord) Then Exit Sub

        If primaryWord AndAlso words.Contains(pageWord) Then words.Remove(pageWord)

        If primaryWord Then
            words.Insert(0, pageWord)
        Else
            words.Add(pageWord)
        End If

        Dim wordString As New StringBuilder()
        For Each Word As String In words
            If wordString.Length > 0 Then wordString.Append(",")
            wordString.Append(Word)
        Next
        Me.OptimizationKeywords(pageUrl) = wordString.ToString
    End Sub


    ''' <summary>
    ''' Splits on commas, trims each part and drops blank ones, so " a, ,b," gives [a, b]. An
    ''' unknown URL yields an empty string and therefore an empty list.
    ''' </summary>
    Public Function GetOptimizationKeywords(ByVal pageUrl As String) As List(Of String)
        Dim keywords As New List(Of String)
        Dim keywordstring As String = Me.OptimizationKeywords(pageUrl)

        Dim words() As String = keywordstring.Split(","c)
        For index As Integer = 0 To words.Length - 1
            If (Not String.IsNullOrEmpty(words(index))) AndAlso (Not String.IsNullOrEmpty(words(index).Trim())) Then
                keywords.Add(words(index).Trim())
            End If
        Next
        Return keywords
    End Function

    ''' <summary>
    ''' Replaces the whole list with the trimmed primary word followed by each non-blank trimmed
    ''' secondary word, in order. Unlike AddPageWord, duplicates are kept. secondaryWords must not
    ''' be Nothing, or the For Each throws.
    ''' </summary>
    Public Sub SetOptimizationKeywords(ByVal pageUrl As String, ByVal primaryWord As String, ByVal secondaryWords() As String)
        Dim words As New StringBuilder()
        If primaryWord Is Nothing Then primaryWord = String.Empty
        If Not String.IsNullOrEmpty(primaryWord.Trim()) Then words.Append(primaryWord.Trim())

        Dim Word As String
        For Each Word In secondaryWords
            If Not IsNothing(Word) Then Word = Word.Trim()
            If Not String.IsNullOrEmpty(Word) Then
                If words.Length > 0 Then words.Append(",")
                words.Append(Word)
            End If
        Next
        Me.OptimizationKeywords(pageUrl) = words.ToString()
    End Sub

#Region "Private Properties"

    ''' <summary>
    ''' Loads a default provider on first access, so the parameterless constructor works and reads
    ''' the default file.
    ''' </summary>
    Private ReadOnly Property Provider() As SEOProvider
        Get
            If _provider Is Nothing Then LoadProvider()

            Return _provider
        End Get
    End Property

#End Region

#Region "Private Functions"

    ''' <summary>
    ''' Initialize must run first because it assigns its own default path. Setting XMLFile
    ''' afterwards replaces that path and clears any cached items.
    ''' </summary>
    Private Sub LoadProvider(ByVal xmlFile As String)
        _provider = New XMLSEOProvider()
        _provider.Initialize(Nothing, Nothing)
        CType(_provider, XMLSEOProvider).XMLFile = xmlFile
    End Sub

    Private Sub LoadProvider()
        _provider = New XMLSEOProvider()
        _provider.Initialize(Nothing, Nothing)
    End Sub

#End Region



End Class
