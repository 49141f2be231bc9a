''' <summary>
''' Configuration section that exposes the provider entries listed under a providers element, plus
''' the name of the provider to use, which defaults to XMLSEOProvider and must be at least one
''' character long.
''' </summary>
Public Class SEOProviderSection
    Inherits Configuration.ConfigurationSection

    <Configuration.ConfigurationProperty("providers")> _
    Public ReadOnly Property Providers() As Configuration.ProviderSettingsCollection
        Get
            Return CType(Item("providers"), Configuration.ProviderSettingsCollection)

        End Get
    End Property

    <Configuration.StringValidator(MinLength:=1), _
    Configuration.ConfigurationProperty("defaultProvider", DefaultValue:="XMLSEOProvider")> _
    Public Property DefaultProvider() As String
        Get
            Return CType(Item("defaultProvider"), String)

        End Get
        Set(ByVal value As String)

            Item("defaultProvider") = value
        End Set
    End Property
End Class
