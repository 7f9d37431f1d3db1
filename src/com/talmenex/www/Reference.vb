' Wraps a SOAP web service with two operations, CheckUser and LogUser, each callable either
' synchronously or asynchronously. Synchronous calls go through the base Invoke and cast the first
' element of the returned array. Asynchronous calls go through InvokeAsync with a cached callback,
' which wraps the raw completion data in a typed event-args object and raises the matching
' Completed event. The endpoint comes from an application setting at construction. A private flag
' shared by the constructor and the Url and UseDefaultCredentials properties decides whether
' changing Url may switch default credentials off.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.talmenex.www
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw result array from the completed call; Result reads only element 0 of it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UserInfoDataSet
            Get
                ' Throws instead of returning when the call failed or was cancelled, so a handler
                ' never casts a result from a failed call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UserInfoDataSet)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Same guard as the CheckUser result: a failure or cancellation surfaces here as
                ' an exception when Result is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace

Namespace com.zalravel.www
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private CheckUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller chose credentials, or when the initial endpoint was not local.
        ''' While it is False, moving Url off a local endpoint switches default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.Trams_com_zalravel_www_Service
            ' A local endpoint gets default credentials automatically, but the flag stays False to
            ' mark that choice as implicit and reversible.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Example: starting on a localhost endpoint at port 8080 with the implicit choice,
                ' setting a remote Url turns default credentials off, while another localhost Url
                ' on a high port leaves them on. The check runs before MyBase.Url changes because
                ' it needs the old value.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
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
                ' Any assignment, even of the current value, pins the choice so that later Url
                ' changes leave it alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event CheckUserCompleted As CheckUserCompletedEventHandler
        
        Public Event LogUserCompleted As LogUserCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckUser(ByVal pseudoCity As String) As UserInfoDataSet
            ' Invoke sends the request and returns the response parts; element 0 is the
            ' operation's return value.
            Dim results() As Object = Me.Invoke("CheckUser", New Object() {pseudoCity})
            Return CType(results(0),UserInfoDataSet)
        End Function
        
        Public Overloads Sub CheckUserAsync(ByVal pseudoCity As String)
            Me.CheckUserAsync(pseudoCity, Nothing)
        End Sub
        
        Public Overloads Sub CheckUserAsync(ByVal pseudoCity As String, ByVal userState As Object)
            ' The delegate is created on first use and reused for later calls, including
            ' overlapping ones.
            If (Me.CheckUserOperationCompleted Is Nothing) Then
                Me.CheckUserOperationCompleted = AddressOf Me.OnCheckUserOperationCompleted
            End If
            Me.InvokeAsync("CheckUser", New Object() {pseudoCity}, Me.CheckUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckUserOperationCompleted(ByVal arg As Object)
            ' CheckUserCompletedEvent is the event's backing delegate; with no handlers, the
            ' completion is dropped without building event args.
            If (Not (Me.CheckUserCompletedEvent) Is Nothing) Then
                ' The completion data is forwarded unchanged, and Results is not touched until a
                ' handler reads Result.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckUserCompleted(Me, New CheckUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LogUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogUser(ByVal agyinfo As String) As String
            ' As with CheckUser, the reply is taken from element 0 and cast, here to String.
            Dim results() As Object = Me.Invoke("LogUser", New Object() {agyinfo})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LogUserAsync(ByVal agyinfo As String)
            Me.LogUserAsync(agyinfo, Nothing)
        End Sub
        
        Public Overloads Sub LogUserAsync(ByVal agyinfo As String, ByVal userState As Object)
            ' Same lazy, reused callback pattern as CheckUserAsync, with its own field.
            If (Me.LogUserOperationCompleted Is Nothing) Then
                Me.LogUserOperationCompleted = AddressOf Me.OnLogUserOperationCompleted
            End If
            Me.InvokeAsync("LogUser", New Object() {agyinfo}, Me.LogUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogUserOperationCompleted(ByVal arg As Object)
            ' With no LogUserCompleted handlers, the result is discarded.
            If (Not (Me.LogUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogUserCompleted(Me, New LogUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending call whose userState matches the argument; its handler then sees
        ''' Cancelled set, and reading Result throws.
        ''' </summary>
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
    
End Namespace
