' Applies the stored SEO tags to every page the application serves, whether or not the control is
' on it. It hooks each page's Load event just before the page handler runs.
Imports System.Web

Public Class SEOHTTPModule
    Implements System.Web.IHttpModule


    Public Sub Dispose() Implements System.Web.IHttpModule.Dispose

    End Sub

    Public Sub Init(ByVal context As System.Web.HttpApplication) Implements System.Web.IHttpModule.Init
        ' This event fires after the handler is chosen but before it runs, so the page object
        ' exists and its Load has not yet happened.
        AddHandler context.PreRequestHandlerExecute, AddressOf context_PreRequestHandlerExecute
    End Sub

    Private Sub context_PreRequestHandlerExecute(ByVal sender As Object, ByVal e As System.EventArgs)
        If (Not IsNothing(HttpContext.Current)) AndAlso _
          (Not IsNothing(HttpContext.Current.CurrentHandler)) AndAlso _
                   TypeOf HttpContext.Current.CurrentHandler Is Web.UI.Page Then
            Dim page As Web.UI.Page = HttpContext.Current.CurrentHandler
            If Not IsNothing(page) Then
                AddHandler page.Load, AddressOf Page_load
            End If
        End If
    End Sub

    Private Sub Page_load(ByVal sender As Object, ByVal e As EventArgs)
        If (Not IsNothing(HttpContext.Current)) AndAlso _
               (Not IsNothing(HttpContext.Current.CurrentHandler)) AndAlso _
                   TypeOf HttpContext.Current.CurrentHandler Is Web.UI.Page Then
            Dim page As Web.UI.Page = HttpContext.Current.CurrentHandler
            If Not IsNothing(page) AndAlso Not page.IsPostBack Then
                ' The control is never added to the page and serves only to run SetupPage. Each
                ' new control builds its own SEOData and provider, so the XML file is read again
                ' on every page load.
                Dim SEO As New SeoControl
                SEO.SetupPage(page)
            End If
        End If
    End Sub
End Class
