' Defines storage for SEO data as a .NET provider. Each SEOProvider subclass must read, list,
' insert, update and delete SEOItem records keyed by URL. SEOProvidersCollection holds configured
' providers by name and rejects anything that is not an SEOProvider.
Imports System.Configuration.Provider

Public Class SEOProvidersCollection
    Inherits ProviderCollection

    Public Overloads Default ReadOnly Property SEOProvider(ByVal name As String) As SEOProvider
        Get
            ' An unknown name yields Nothing rather than an exception.
            Dim o As Object = MyBase.Item(name)
            If Not o Is Nothing Then
                Return CType(o, SEOProvider)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Public Overrides Sub Add(ByVal provider As ProviderBase)

        If provider Is Nothing Then
            Throw New ArgumentNullException("provider")
        End If

        ' This type check is what keeps the cast in the name indexer from failing.
        If Not (TypeOf provider Is SEOProvider) Then
            Throw New ArgumentException("Invalid provider type", "provider")
        End If

        MyBase.Add(provider)

    End Sub
End Class

Public MustInherit Class SEOProvider
    Inherits ProviderBase

    Public MustOverride ReadOnly Property ApplicationName() As String
    Public MustOverride Function getSEOItem(ByVal URL As String) As SEOItem
    Public MustOverride Function getSEOItems() As List(Of SEOItem)
    Public MustOverride Sub UpdateSEOItem(ByVal Item As SEOItem)
    Public MustOverride Sub DeleteSEOItem(ByVal url As String)
    Public MustOverride Sub InsertSEOItem(ByVal Item As SEOItem)

End Class
