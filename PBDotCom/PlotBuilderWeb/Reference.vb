Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PlotBuilderWeb
    
    ''' <summary>
    ''' Each operation is exposed twice: a synchronous method that blocks on the HTTP request, and
    ''' an Async method that queues the same request and reports through a Completed event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4016"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Plot Builder Upgrade CheckSoap", [Namespace]:="http://upgrade-service.example/upgrade/")>  _
    Public Class PlotBuilderUpgradeCheck
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Assigned on the first GetCurrentVersionAsync call and reused afterwards, so every
        ''' asynchronous call of this operation completes through the same delegate.
        ''' </summary>
        Private GetCurrentVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Assigned lazily by GetUpdateMessageAsync, on the same pattern as the version callback.
        ''' </summary>
        Private GetUpdateMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while the constructor itself enabled UseDefaultCredentials for a local URL;
        ''' any later write through the UseDefaultCredentials property sets it back to True.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Goes through the shadowing Url setter, but MyBase.Url is still Nothing here, so
            ' IsLocalFileSystemWebService returns False and the setter only stores the value.
            Me.Url = Global.PBDotCom.My.MySettings.Default.PBDotCom_PlotBuilderWeb_Plot_x0020_Builder_x0020_Upgrade_x0020_Check
            ' The URL comes from application settings. Default credentials are turned on
            ' automatically only when the configured address is local.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Writing through the shadowing property sets the flag to True, so the next line
                ' must come after it to mark the choice as implicit.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting URL counts as an explicit choice, so later Url changes
                ' never clear credentials on this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This property shadows the base one, so code holding a SoapHttpClientProtocol reference
        ''' skips the credential bookkeeping.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set(ByVal value As String)
                ' Default credentials are cleared only when all three hold: they were switched on
                ' implicitly for a local URL, no caller has set them since, and the new URL is not
                ' local. This keeps credentials enabled for a local test address from carrying
                ' over to a remote host.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False. For example,
                    ' moving from a localhost URL on port 8080 to a remote host clears
                    ' credentials, while moving to localhost on port 9000 leaves them on.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored only after the check, because the check must read the old MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set(ByVal value As Boolean)
                ' Base value first, then the flag, so the flag always reflects the last write.
                MyBase.UseDefaultCredentials = value
                ' Records an explicit choice so that later Url changes leave the credential
                ' setting alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event GetCurrentVersionCompleted As GetCurrentVersionCompletedEventHandler
        
        '''<remarks/>
        Public Event GetUpdateMessageCompleted As GetUpdateMessageCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://upgrade-service.example/upgrade/GetCurrentVersion", RequestNamespace:="http://upgrade-service.example/upgrade/", ResponseNamespace:="http://upgrade-service.example/upgrade/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCurrentVersion() As String
            ' Sends a request with no parameters. The wrapped response comes back as an array
            ' whose element 0 is the string result, and a SOAP fault or HTTP error is thrown from
            ' here.
            Dim results() As Object = Me.Invoke("GetCurrentVersion", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCurrentVersionAsync()
            ' Passes Nothing as user state, so this call can only be cancelled with
            ' CancelAsync(Nothing).
            Me.GetCurrentVersionAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCurrentVersionAsync(ByVal userState As Object)
            ' The delegate is built once per instance and reused by every later call.
            If (Me.GetCurrentVersionOperationCompleted Is Nothing) Then
                Me.GetCurrentVersionOperationCompleted = AddressOf Me.OnGetCurrentVersionOperationCompleted
            End If
            ' The userState passed here is what CancelAsync must be given to cancel this
            ' particular call.
            Me.InvokeAsync("GetCurrentVersion", New Object(-1) {}, Me.GetCurrentVersionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this with an InvokeCompletedEventArgs as arg once the request
        ''' finishes, fails or is cancelled.
        ''' </summary>
        Private Sub OnGetCurrentVersionOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the completion is dropped, including any error from the
            ' call.
            If (Not (Me.GetCurrentVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed through unchanged, so handlers must
                ' check them before reading Result.
                RaiseEvent GetCurrentVersionCompleted(Me, New GetCurrentVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://upgrade-service.example/upgrade/GetUpdateMessage", RequestNamespace:="http://upgrade-service.example/upgrade/", ResponseNamespace:="http://upgrade-service.example/upgrade/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUpdateMessage() As String
            ' Same request shape as GetCurrentVersion: no parameters, with the string in element 0
            ' of the response.
            Dim results() As Object = Me.Invoke("GetUpdateMessage", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetUpdateMessageAsync()
            ' Nothing becomes the user state, which is also the key CancelAsync needs for this
            ' call.
            Me.GetUpdateMessageAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetUpdateMessageAsync(ByVal userState As Object)
            If (Me.GetUpdateMessageOperationCompleted Is Nothing) Then
                Me.GetUpdateMessageOperationCompleted = AddressOf Me.OnGetUpdateMessageOperationCompleted
            End If
            ' Completion arrives through OnGetUpdateMessageOperationCompleted, which raises
            ' GetUpdateMessageCompleted.
            Me.InvokeAsync("GetUpdateMessage", New Object(-1) {}, Me.GetUpdateMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUpdateMessageOperationCompleted(ByVal arg As Object)
            ' Without an attached handler, the result and any error are discarded.
            If (Not (Me.GetUpdateMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUpdateMessageCompleted(Me, New GetUpdateMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base implementation; it affects only the pending call started with
            ' this same userState object.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether credentials were enabled automatically. It returns True only for host
        ''' localhost, compared case-insensitively, on a port of 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing or empty URL counts as not local, which is what the constructor's first
            ' Url assignment relies on.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL throws UriFormatException here instead of returning
            ' False.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4016"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCurrentVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response elements handed over by OnGetCurrentVersionOperationCompleted, and
        ''' Result reads element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only the proxy in this assembly builds it from the completed invocation.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws if the call failed or was cancelled, so check Error and Cancelled before
                ' reading Result.
                Me.RaiseExceptionIfNecessary
                ' Reached only when the call neither failed nor was cancelled.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4016"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUpdateMessageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response elements for GetUpdateMessage, filled from the completed invocation.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Runs only after RaiseExceptionIfNecessary has passed, so a failed or cancelled
                ' call throws instead of reaching this line.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4016")>  _
    Public Delegate Sub GetCurrentVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetCurrentVersionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4016")>  _
    Public Delegate Sub GetUpdateMessageCompletedEventHandler(ByVal sender As Object, ByVal e As GetUpdateMessageCompletedEventArgs)
    
End Namespace
