''' <summary>
''' Shared helpers: edition and site constants, version and product strings taken from the assembly
''' info, and a lazily created shared SEOInformerProperties. UnloadSettings discards that instance
''' so the next read builds a fresh one. The class also opens a URL through the shell and counts
''' comma-separated keywords.
''' </summary>
Public Class Globals
    Public Const EDITION As String = "asp_net"
    Public Const URL_BASE As String = "http://www.product-site.example"
    Private Shared _seoInformerProperties As SEOInformerProperties
    Public Shared Function Version() As String
        Return My.Application.Info.Version.ToString(2)
    End Function

    Public Shared Function Product() As String
        ' For example, "Seo Informer" becomes "seo_informer".
        Return My.Application.Info.ProductName.ToLower.Replace(" ", "_")
    End Function

    Public Shared Sub UnloadSettings()
        _seoInformerProperties = Nothing
    End Sub

    Public Shared ReadOnly Property SEOInformerSettings() As SEOInformerProperties
        Get
            If IsNothing(_seoInformerProperties) Then
                ' Created on the first read after start-up or after UnloadSettings.
                _seoInformerProperties = New SEOInformerProperties
            End If
            Return _seoInformerProperties
        End Get
    End Property

    Public Overloads Shared Sub loadBrowserURL(ByVal URL As String)
        Dim psi As New System.Diagnostics.ProcessStartInfo
        With psi
            'in Visual Studio don't open a browser inside the IDE 
            'otherwise it interferes with the addin since the script 
            'debugger gets bound to Visual Studio
            .UseShellExecute = True
            .FileName = URL
        End With
        ' With shell execution the operating system opens the URL in its default handler.
        System.Diagnostics.Process.Start(psi)
    End Sub

    Public Shared Function GetKeywordCount(ByVal keywordText As String) As Integer
        Dim trimmedKeywords As String
        trimmedKeywords = keywordText.Replace(" ", "")

        Dim keywordArray As String()
        ' Spaces are stripped first, and every comma starts a new piece.
        keywordArray = trimmedKeywords.Split(","c)

        ' Empty pieces count too, so "a, b,,c" gives 4 and an empty string gives 1.
        GetKeywordCount = keywordArray.Length
    End Function

End Class
