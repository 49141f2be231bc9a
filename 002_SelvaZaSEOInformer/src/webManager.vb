''' <summary>
''' Builds links to pages on the product's website and calls the remote activation service. Every
''' link comes from GetAppRequest, which adds the request name, product, edition and version and
''' then appends any extra query text. The public Get methods only choose that request name and
''' extra text.
''' </summary>
Public Class webManager
    Private Shared Function GetAppRequest(ByVal appRequest As String) As String
        Return GetAppRequest(appRequest, "")
    End Function

    ''' <summary>
    ''' Values are inserted as given, without URL encoding. With product P, edition E and version V,
    ''' GetSupportPage("x") gives
    ''' "...?appRequest=Support&amp;product=P&amp;edition=E&amp;version=V&amp;subject=x". With no
    ''' extra text, the link ends in a bare "&amp;".
    ''' </summary>
    Private Shared Function GetAppRequest(ByVal appRequest As String, ByVal queryString As String) As String
        Dim requestFormat As String = "{0}?appRequest={1}&product={2}&edition={3}&version={4}&{5}"
        Dim url As String = String.Format(requestFormat, "http://www.keyword-stats.example", appRequest, Globals.Product(), Globals.EDITION, Globals.Version(), queryString)
        Return url
    End Function

    Public Shared Function GetContactPage() As String
        Return GetAppRequest("Contact", "")
    End Function

    Public Shared Function GetResearchKeywordsPage() As String
        Return GetAppRequest("ResearchKeywords")
    End Function

    Public Shared Function GetSupportPage(ByVal subject As String) As String
        Return GetAppRequest("Support", "subject=" & subject)
    End Function

    Public Shared Function GetSupportPage() As String
        Return GetAppRequest("Support")
    End Function

    Public Shared Function GetDefaultPage() As String
        Return GetAppRequest("Default")
    End Function

    Public Shared Function GetHelpPage(ByVal subject As String, ByVal topic As String) As String
        Return GetAppRequest("help", "subject=" & subject & "&topic=" & topic)
    End Function

    Public Shared Function GetDemoPage(ByVal subject As String) As String
        Return GetAppRequest("demo", "subject=" & subject)
    End Function

    Public Shared Function GetVideoPage(ByVal topic As String) As String
        Return GetAppRequest("help", "subject=video&topic=" & topic)
    End Function

    Public Shared Function GetBuyPage() As String
        Return GetAppRequest("Buy")
    End Function

    ''' <summary>
    ''' Uses a fixed endpoint instead of the one in settings and returns the service's string reply.
    ''' Any failure, including a SOAP fault, is wrapped in an Exception whose InnerException holds
    ''' the cause.
    ''' </summary>
    Public Shared Function ActivateProduct(ByVal productKey As String, ByVal emailAddress As String) As String
        Dim ws As New SeoInformerWS.seo_informer()
        ws.Url = "http://www.keyword-stats.example/ws/activation.asmx"
        Dim url As String = String.Empty

        Try
            url = ws.Activate(productKey, emailAddress, Globals.Product(), Globals.Version())
        Catch ex As Exception
            Throw New Exception("Unable to activate product", ex)
        End Try

        Return url
    End Function
End Class
