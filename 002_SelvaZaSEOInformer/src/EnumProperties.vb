''' <summary>
''' Enumerations naming a page property's value type and the page element or metric it concerns,
''' plus an interface for a help URL base and XML recommendation lookups.
''' </summary>
Public Enum PagePropertyType
    bool
    sing
    int
End Enum

Public Enum PagePropertyCategory
    body
    altText
    internalLinks
    outboundLinks
    linkCount
    metaDescription
    metaKeywords
    pageIssues
    pageURL
    h1
    h2
    h3
    boldText
    underLinedText
    italicizedText
    title
End Enum

Public Interface PropertiesInterface
    Property HelpURLBase() As String

    ReadOnly Property Recommendation(ByVal expert As String, ByVal engine As String, ByVal id As String) As System.Xml.XmlNode
End Interface
