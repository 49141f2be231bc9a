Imports System.Collections.Generic
Imports System.Text

''' <summary>
''' Per-address access to SEO items through the provider; every setter writes the file at once.
''' </summary>
Public Class SEOData
    Public Const seo_informer_meta_description As String = "seo_informer_meta_description"
    Public Const seo_informer_meta_keywords As String = "seo_informer_meta_keywords"
    Public Const seo_informer As String = "seo_informer"


    Private _provider As SEOProvider = Nothing

    ''' <summary>
    ''' The provider is created on first use with the default SEO.config under the application path.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' The path is used as given, not combined with the application path.
    ''' </summary>
    Public Sub New(ByVal xmlConfigFilePath As String)
        LoadProvider(xmlConfigFilePath)
    End Sub


    ''' <summary>
    ''' Default property: data("~/a.aspx") gets the comma-separated keywords. A missing entry reads
    ''' as empty; setting creates it if missing, else updates it and saves.
    ''' </summary>
    Default Property OptimizationKeywords(ByVal url As String) As String
        Get
            Dim data As SEOItem = Me.GetSEOItem(url)
            If Not data Is Nothing Then
                Return data.OptimizationKeywords
            Else
                Return String.Empty
            End If
        End Get
        Set(ByVal value As String)
            'try to load of the item
            Dim data As SEOItem = Me.GetSEOItem(url)
            ' Uses the same case-insensitive lookup as InsertSEOItem, so the insert below does not
            ' hit its duplicate exception.
            If data Is Nothing Then
                'create as empty record
                data = New SEOItem(url)
                data.OptimizationKeywords = value

                'store it in the provider
                Provider.InsertSEOItem(data)
            Else
                'update the value, since we retrieved it
                data.OptimizationKeywords = value

                'store it on the provider...
                Provider.UpdateSEOItem(data)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same read and write rules as OptimizationKeywords.
    ''' </summary>
    Property MetaKeywords(ByVal url As String) As String
        Get
            'try to load from the provider
            Dim data As SEOItem = Me.GetSEOItem(url)
            If Not data Is Nothing Then
                Return data.MetaKeywords
            Else
                Return String.Empty
            End If
        End Get
        Set(ByVal value As String)
            'try to load of the item
            Dim data As SEOItem = Me.GetSEOItem(url)
            If data Is Nothing Then
                'create as empty record
                data = New SEOItem(url)
                data.MetaKeywords = value

                'store it in the provider
                Provider.InsertSEOItem(data)
            Else
                'update the value, since we retrieved it
                data.MetaKeywords = value

                'store it on the provider...
                Provider.UpdateSEOItem(data)
            End If
        End Set
    End Property


    Property MetaDescription(ByVal url As String) As String
        Get
            'try to load from the provider
            Dim data As SEOItem = Me.GetSEOItem(url)
            If Not data Is Nothing Then
                Return data.MetaDescription
            Else
                Return String.Empty
            End If
        End Get
        Set(ByVal value As String)
            'try to load of the item
            Dim data As SEOItem = Me.GetSEOItem(url)
            If data Is Nothing Then
                'create as empty record
                data = New SEOItem(url)
                data.MetaDescription = value

                'store it in the provider
                Provider.InsertSEOItem(data)
            Else
                'update the value, since we retrieved it
                data.MetaDescription = value

                'store it on the provider...
                Provider.UpdateSEOItem(data)
            End If
        End Set
    End Property


    Property Title(ByVal url As String) As String
        Get
            'try to load from the provider
            Dim data As SEOItem = Me.GetSEOItem(url)
            If Not data Is Nothing Then
                Return data.Title
            Else
                Return String.Empty
            End If
        End Get
        Set(ByVal value As String)
            'try to load of the item
            Dim data As SEOItem = Me.GetSEOItem(url)
            If data Is Nothing Then
                'create as empty record
                data = New SEOItem(url)
                data.Title = value

                'store it in the provider
                Provider.InsertSEOItem(data)
            Else
                'update the value, since we retrieved it
                data.Title = value

                'store it on the provider...
                Provider.UpdateSEOItem(data)
            End If
        End Set
    End Property


    Public Function GetSEOItem(ByVal url As String) As SEOItem
        Return Provider.getSEOItem(url)
    End Function

    Public Function GetSEOItems() As List(Of SEOItem)
        Return Provider.getSEOItems()
    End Function

    Public Function GetSEOItems(ByVal pageIndex As Integer, ByVal pageSize As Integer, ByRef totalRecords As Integer) As List(Of SEOItem)
        Return Provider.getSEOItems()
    End Function

    Public Sub UpdateSEOItem(ByVal item As SEOItem)
        Provider.UpdateSEOItem(item)
    End Sub

    Public Sub DeleteSEOItem(ByVal url As String)
        Provider.DeleteSEOItem(url)
    End Sub

    ''' <summary>
    ''' Deletes by the item's URL, which the XML provider compares case-sensitively.
    ''' </summary>
    Public Sub DeleteSEOItem(ByVal item As SEOItem)
        DeleteSEOItem(item.URL)
    End Sub


    Public Sub InsertSEOItem(ByVal item As SEOItem)
        Provider.InsertSEOItem(item)
    End Sub


    ''' <summary>
    ''' Blank words are ignored. A new secondary word goes last; a primary word is moved or put
    ''' first. With "a,b,c", primary "c" gives "c,a,b" and secondary "d" gives "a,b,c,d". Contains
    ''' is case-sensitive, so "Shoe" and "shoe" can both be kept.
    ''' </summary>
    Public Sub AddPageWord(ByVal pageUrl As String, ByVal pageWord As String, ByVal primaryWord As Boolean)
        If Not String.IsNullOrEmpty(pageWord) Then
            pageWord = pageWord.Trim()
        End If

        If String.IsNullOrEmpty(pageWord) Then Return   'no page word!

        Dim words As List(Of String) = Me.GetOptimizationKeywords(pageUrl)

        If Not primaryWord AndAlso words.Contains(pageWord) Then
            Return   'already added
        End If

        'now, if it's a primary word, it removes from the list and inserts into the first position
        If primaryWord AndAlso words.Contains(pageWord) Then
            words.Remove(pageWord)
        End If

        If primaryWord Then
            words.Insert(0, pageWord)
        Else
            words.Add(pageWord)
        End If

        ' Joined without spaces; GetOptimizationKeywords trims each word when reading.
        Dim sb As New StringBuilder()
        For Each word As String In words
            If sb.Length > 0 Then sb.Append(",")
            sb.Append(word)
        Next

        Me.OptimizationKeywords(pageUrl) = sb.ToString()

    End Sub


    Public Function GetOptimizationKeywords(ByVal pageUrl As String) As List(Of String)
        Dim words As New List(Of String)

        Dim items As String = Me.OptimizationKeywords(pageUrl)
        ' " a, ,b," gives ["a", "b"]; a keyword cannot itself contain a comma.
        For Each item As String In items.Split(New Char() {","c})
            If Not String.IsNullOrEmpty(item) AndAlso Not String.IsNullOrEmpty(item.Trim()) Then
                words.Add(item.Trim())
            End If
        Next

        Return words
    End Function

    ''' <summary>
    ''' Replaces the whole list: the trimmed primary first, then non-blank secondaries, duplicates
    ''' kept. (" x ", {"y", " ", "z"}) gives "x,y,z". An all-blank call still stores an empty value
    ''' and creates the entry if missing.
    ''' </summary>
    Public Sub SetOptimizationKeywords(ByVal pageUrl As String, ByVal primaryWord As String, ByVal secondaryWords As String())

        Dim s As New StringBuilder()

        If String.IsNullOrEmpty(primaryWord) Then primaryWord = String.Empty
        If Not String.IsNullOrEmpty(primaryWord.Trim()) Then
            s.Append(primaryWord.Trim())
        End If

        For Each word As String In secondaryWords
            If Not word Is Nothing Then word = word.Trim()
            If Not String.IsNullOrEmpty(word) Then
                If s.Length > 0 Then s.Append(",")
                s.Append(word)
            End If
        Next

        Me.OptimizationKeywords(pageUrl) = s.ToString


    End Sub

    ''' <summary>
    ''' Created on first use with the default file unless the path constructor already loaded it.
    ''' </summary>
    Private ReadOnly Property Provider() As SEOProvider
        Get
            If _provider Is Nothing Then
                LoadProvider()
            End If
            Return _provider
        End Get
    End Property

    Private Sub LoadProvider(ByVal xmlFile As String)
        _provider = New XMLSEOProvider()
        ' Initialize first sets the default path; setting XMLFile then replaces it and clears any
        ' cache.
        _provider.Initialize(Nothing, Nothing)
        DirectCast(_provider, XMLSEOProvider).XMLFile = xmlFile
    End Sub

    Private Sub LoadProvider()
        _provider = New XMLSEOProvider()
        _provider.Initialize(Nothing, Nothing)
    End Sub

End Class
