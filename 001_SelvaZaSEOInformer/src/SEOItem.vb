' SEOItem keeps a page's SEO fields as string key/value pairs under the keys url, page-title,
' meta-description, meta-keywords and optimization-keywords, and its typed properties all go
' through one default property that trims stored values and reads missing keys as an empty string.
' SEOItemCollection holds SEOItem objects in an ArrayList. It finds one by a linear scan on URL or
' by position, and returns Nothing rather than throwing when there is no match.
Imports System.Collections
Imports System.Collections.Generic

Public Class SEOItem
    Inherits Dictionary(Of String, String)
    ''' <summary>
    ''' The url is stored through the trimming default property, so a Nothing url leaves no url
    ''' entry and URL then reads as an empty string.
    ''' </summary>
    Public Sub New(ByVal url As String)
        Me("url") = url
    End Sub

    Public Default Property Attribute(ByVal key As String) As String
        Get
            ' A missing key returns String.Empty instead of raising KeyNotFoundException, so each
            ' typed property below reads a never-set field as an empty string.
            If ContainsKey(key) Then
                Return MyBase.Item(key)
            End If
            Return String.Empty
        End Get
        Set(ByVal value As String)
            ' Assigning Nothing is how a field is deleted; a blank or whitespace string is kept as
            ' an empty entry instead.
            If value Is Nothing Then
                Remove(key)
            Else
                If ContainsKey(key) Then
                    ' Values are trimmed on the way in, e.g. " seo tips " is stored as "seo tips".
                    MyBase.Item(key) = value.Trim()
                Else
                    Add(key, value.Trim())
                End If
            End If
        End Set
    End Property

    Public ReadOnly Property ContainsData() As Boolean
        Get
            ' Returns True as soon as any non-url key holds a non-empty value; an item with only a
            ' url, or with only empty fields, reports False.
            For Each k As String In Keys
                ' Exclude url key
                If k.ToLower() <> "url" Then
                    If Not String.IsNullOrEmpty(Me(k)) Then
                        Return True
                    End If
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
End Class

Public Class SEOItemCollection
    Implements ICollection
    Implements IEnumerable

    ''' <summary>
    ''' Untyped list; Add accepts only SEOItem, which is what lets the integer indexer DirectCast
    ''' its entries.
    ''' </summary>
    Private _items As New ArrayList

    Public Sub Add(ByVal SEO As SEOItem)

        ' Duplicates are not checked, so two items can share a URL; lookup and Remove by url then
        ' reach only the first one.
        _items.Add(SEO)

    End Sub

    Public Sub Clear()

        _items.Clear()

    End Sub

    Public Sub CopyTo(ByVal array As System.Array, ByVal index As Integer) Implements System.Collections.ICollection.CopyTo

        _items.CopyTo(array, index)

    End Sub

    Public Default ReadOnly Property Item(ByVal url As String) As SEOItem
        Get
            ' Linear scan that returns the first item whose URL equals the argument, or Nothing
            ' when none does.
            For Each SEO As SEOItem In _items
                If SEO.URL = url Then
                    Return SEO
                End If
            Next

            Return Nothing

        End Get
    End Property

    Public Default ReadOnly Property Item(ByVal index As Integer) As SEOItem
        Get
            ' Out-of-range positions such as -1 or Count return Nothing rather than throwing.
            If index > -1 AndAlso index < _items.Count Then
                Return DirectCast(_items(index), SEOItem)
            Else
                Return Nothing
            End If
        End Get

    End Property

    Public Sub Remove(ByVal url As String)
        ' Removes only the first item with that URL; an unknown url does nothing.
        Dim i As SEOItem = Me.Item(url)
        If Not i Is Nothing Then
            _items.Remove(i)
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

        ' Hands out the ArrayList's own enumerator, so adding or removing items during a For Each
        ' makes it throw.
        Return _items.GetEnumerator

    End Function
End Class
