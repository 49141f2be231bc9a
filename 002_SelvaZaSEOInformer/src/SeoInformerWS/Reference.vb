' A client proxy for a SOAP web service with a single Activate operation, which takes a product
' key, e-mail address, product and version and returns a string. The endpoint comes from
' application settings unless a caller assigns Url. Calls run synchronously through Activate, or
' asynchronously through ActivateAsync, whose result arrives in the ActivateCompleted event as
' ActivateCompletedEventArgs. Default credentials are switched on automatically for a local
' endpoint and off again when Url moves to a remote one, unless a caller set them explicitly.
Imports SelvaZa.SEOInformer
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global.SeoInformerWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="seo_informerSoap", [Namespace]:="http://www.keyword-stats.example/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class seo_informer
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private ActivateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Becomes True once the credentials were chosen, either by a caller or by the constructor
        ''' for a non-local URL. This stops the Url setter from resetting them.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = Global.SelvaZa.SEOInformer.My.MySettings.Default.SelvaZa_SEOInformer_Addin_SeoInformerWS_seo_informer
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Turns default credentials off only when moving from a local endpoint to a non-local one
        ''' while they were still set automatically, for example from localhost:8080 to a remote
        ''' host.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment marks the choice as explicit, even one that keeps the current value.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event ActivateCompleted As ActivateCompletedEventHandler
        
        ''' <summary>
        ''' Blocks until the reply arrives and returns its first element as the string result. A
        ''' SOAP fault surfaces as an exception from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.keyword-stats.example/Activate", RequestNamespace:="http://www.keyword-stats.example/", ResponseNamespace:="http://www.keyword-stats.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Activate(ByVal productKey As String, ByVal email As String, ByVal product As String, ByVal version As String) As String
            Dim results() As Object = Me.Invoke("Activate", New Object() {productKey, email, product, version})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ActivateAsync(ByVal productKey As String, ByVal email As String, ByVal product As String, ByVal version As String)
            Me.ActivateAsync(productKey, email, product, version, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion callback is created once and then reused. userState lets callers tell
        ''' concurrent calls apart and is also the key CancelAsync uses.
        ''' </summary>
        Public Overloads Sub ActivateAsync(ByVal productKey As String, ByVal email As String, ByVal product As String, ByVal version As String, ByVal userState As Object)
            If (Me.ActivateOperationCompleted Is Nothing) Then
                Me.ActivateOperationCompleted = AddressOf Me.OnActivateOperationCompleted
            End If
            Me.InvokeAsync("Activate", New Object() {productKey, email, product, version}, Me.ActivateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ActivateCompleted only when a handler is attached. Otherwise the outcome is
        ''' discarded.
        ''' </summary>
        Private Sub OnActivateOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ActivateCompleted(Me, New ActivateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub ActivateCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateCompletedEventArgs)
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ActivateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws through RaiseExceptionIfNecessary when the call failed or was cancelled, so check
        ''' Error and Cancelled before reading it.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
