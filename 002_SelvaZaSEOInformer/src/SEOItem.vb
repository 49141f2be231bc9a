''' <summary>
''' Holds one page's SEO data as a string dictionary whose keys are the XML attribute names, url
''' included, and adds typed properties over the known keys. Every access goes through the default
''' Attribute property, which trims on write, removes the key on Nothing and returns an empty string
''' for a missing key. SEOItemCollection keeps such items in a list and finds them by exact URL or
''' by position.
''' </summary>
Public Class SEOItem
    Inherits Dictionary(Of String, String)
#Region "Constructors"

    Public Sub New(ByVal url As String)
        Me("url") = url
    End Sub

#End Region

#Region "Properties"
    ''' <summary>
    ''' Reading an absent key returns String.Empty instead of throwing, so the named properties
    ''' never return Nothing. Writing Nothing deletes the key. Any other value is trimmed, so "  x "
    ''' is stored as "x" and an all-space value is stored as an empty string.
    ''' </summary>
    Default Public Property Attribute(ByVal key As String) As String
        Get
            If MyBase.ContainsKey(key) Then
                Return MyBase.Item(key)
            End If
            Return String.Empty
        End Get
        Set(ByVal value As String)

            If value Is Nothing Then
                MyBase.Remove(key)
            ElseIf MyBase.ContainsKey(key) Then
                MyBase.Item(key) = value.Trim
            Else
                MyBase.Add(key, value.Trim)
            End If
        End Set
    End Property

    ''' <summary>
    ''' True when any key other than url, in any letter case, has a non-empty value. An item holding
    ''' only its URL gives False.
    ''' </summary>
    Public ReadOnly Property ContainsData() As Boolean
        Get
            For Each key As String In MyBase.Keys
                If key.ToLower <> "url" AndAlso Not String.IsNullOrEmpty(Me.Attribute(key)) Then
                    Return True
                End If
            Next
            Return False
        End Get
    End Property

    Public Property URL() As String
        Get
            Return Me("url")
        End Get
        Set(ByVal value As String)
            Me("url") = value
        End Set
    End Property

    ''' <summary>
    ''' Stored under "page-title", the attribute name save writes, so a file attribute with that
    ''' name loads back into Title.
    ''' </summary>
    Public Property Title() As String
        Get
            Return Me("page-title")
        End Get
        Set(ByVal value As String)
            Me("page-title") = value
        End Set
    End Property

    Public Property MetaDescription() As String
        Get
            Return Me("meta-description")
        End Get
        Set(ByVal value As String)
            Me("meta-description") = value
        End Set
    End Property

    Public Property MetaKeywords() As String
        Get
            Return Me("meta-keywords")
        End Get
        Set(ByVal value As String)
            Me("meta-keywords") = value
        End Set
    End Property

    Public Property OptimizationKeywords() As String
        Get
            Return Me("optimization-keywords")
        End Get
        Set(ByVal value As String)
            Me("optimization-keywords") = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' Backed by an ArrayList. Duplicate URLs are allowed, and lookups return the first match.
''' </summary>
Public Class SEOItemCollection
    Implements System.Collections.ICollection

    Private _items As System.Collections.ArrayList

    Public Sub New()
        _items = New System.Collections.ArrayList
    End Sub

    Public Sub Add(ByVal SEO As SEOItem)
        _items.Add(SEO)
    End Sub

    Public Sub Clear()
        _items.Clear()
    End Sub

    Public Sub CopyTo(ByVal array As System.Array, ByVal index As Integer) Implements System.Collections.ICollection.CopyTo
        _items.CopyTo(array, index)
    End Sub

    ''' <summary>
    ''' URLs are compared exactly, with case, unlike the provider's case-insensitive lookup. An
    ''' unknown URL gives Nothing.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal url As String) As SEOItem
        Get
            For Each entry As SEOItem In _items
                If entry.URL = url Then
                    Return entry
                End If
            Next
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' An index outside 0 to Count-1 returns Nothing instead of throwing.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As SEOItem
        Get
            If index > -1 AndAlso index < _items.Count Then
                Return CType(_items(index), SEOItem)
            End If
            Return Nothing
        End Get

    End Property


    Public Sub Remove(ByVal url As String)
        Dim SEO As SEOItem = Item(url)
        If SEO IsNot Nothing Then
            _items.Remove(SEO)
        End If
    End Sub


    Public ReadOnly Property Count() As Integer Implements System.Collections.ICollection.Count
        Get
            Return _items.Count
        End Get
    End Property

    Public ReadOnly Property IsSynchronized() As Boolean Implements System.Collections.ICollection.IsSynchronized
        Get
            Return _items.IsSynchronized
        End Get
       
    End Property


    Public ReadOnly Property SyncRoot() As Object Implements System.Collections.ICollection.SyncRoot
        Get
            Return _items.SyncRoot
        End Get
       
    End Property

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return _items.GetEnumerator
    End Function
End Class
