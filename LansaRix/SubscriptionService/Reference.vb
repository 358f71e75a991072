' Acts as a SOAP client for a subscription web service with one operation, GetExpiryDate, which
' takes a serial number and returns a string. Synchronous calls go through Invoke. Asynchronous
' calls go through InvokeAsync with a cached callback that turns each completion into a
' GetExpiryDateCompleted event carrying GetExpiryDateCompletedEventArgs. Url and
' UseDefaultCredentials shadow the base members to track whether credentials were chosen
' explicitly. A localhost endpoint on port 1024 or above switches default credentials on
' implicitly, and moving to a non-local URL switches them off again unless the caller set them.
Option Strict On
Option Explicit On


Namespace SubscriptionService
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     Global.System.Web.Services.WebServiceBindingAttribute(Name:="SubscriptionServiceSoap", [Namespace]:="http://vendor.example/SubscriptionService")>  _
    Partial Public Class SubscriptionService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first asynchronous call and reused by every later one on this instance.
        ''' </summary>
        Private GetExpiryDateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' When True, the Url setter leaves UseDefaultCredentials alone; when False, default
        ''' credentials were turned on only because the endpoint was local.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.OrderImporter_SubscriptionService_WebService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is set here, so later Url changes never reset
                ' UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are cleared only when all three hold: the old URL is local, the
                ' caller never chose credentials, and the new URL is not local.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment by a caller, even False, marks the choice as explicit.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event GetExpiryDateCompleted As GetExpiryDateCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vendor.example/SubscriptionService/GetExpiryDate", RequestNamespace:="http://vendor.example/SubscriptionService", ResponseNamespace:="http://vendor.example/SubscriptionService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetExpiryDate(ByVal SerialNumber As String) As String
            ' The serial number is sent as the only parameter, and results(0) holds the returned
            ' string.
            Dim results() As Object = Me.Invoke("GetExpiryDate", New Object() {SerialNumber})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetExpiryDateAsync(ByVal SerialNumber As String)
            Me.GetExpiryDateAsync(SerialNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetExpiryDateAsync(ByVal SerialNumber As String, ByVal userState As Object)
            If (Me.GetExpiryDateOperationCompleted Is Nothing) Then
                Me.GetExpiryDateOperationCompleted = AddressOf Me.OnGetExpiryDateOperationCompleted
            End If
            ' userState is handed back in the event args and is the key CancelAsync uses to cancel
            ' this call.
            Me.InvokeAsync("GetExpiryDate", New Object() {SerialNumber}, Me.GetExpiryDateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetExpiryDateOperationCompleted(ByVal arg As Object)
            ' With no handler attached, nothing is raised, and the result or error of the call is
            ' dropped.
            If (Not (Me.GetExpiryDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and cancellation are passed through unchanged; the Result getter rethrows
                ' them.
                RaiseEvent GetExpiryDateCompleted(Me, New GetExpiryDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws on a relative or malformed string, so a bad URL fails here rather
            ' than returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetExpiryDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws if the call failed or was cancelled, so results(0) is read only after a
                ' successful call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetExpiryDateCompletedEventHandler(ByVal sender As Object, ByVal e As GetExpiryDateCompletedEventArgs)
End Namespace
