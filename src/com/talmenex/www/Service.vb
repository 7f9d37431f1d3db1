' Acts as a SOAP client for a remote service with two operations: one sends a string and returns a
' UserInfoDataSet, the other sends a string and returns a string. Each operation can be called
' synchronously through Invoke, or asynchronously through InvokeAsync, whose cached completion
' delegate raises a matching public event. The constructor reads the endpoint from application
' settings and turns on default credentials when that endpoint is on localhost at port 1024 or
' higher. The Url and UseDefaultCredentials overrides share a flag, so a later endpoint change
' turns those credentials off only if the caller never set them.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.talmenex.www
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http://zalravel.com/")>  _
    Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private CheckUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor itself enabled credentials for a local endpoint; a
        ''' non-local start or any caller assignment makes it true.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.LorneZo_com_talmenex_www_Service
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
                ' All three tests must hold, and the old URL is read before the new one is stored.
                ' Moving from localhost:8080 to a remote host clears constructor-set credentials,
                ' but a caller's own choice is kept.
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
                ' Any assignment, even False, marks the choice as the caller's, so later Url
                ' changes leave it alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event CheckUserCompleted As CheckUserCompletedEventHandler
        
        Public Event LogUserCompleted As LogUserCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://zalravel.com/CheckUser", RequestNamespace:="http://zalravel.com/", ResponseNamespace:="http://zalravel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckUser(ByVal pseudoCity As String) As UserInfoDataSet
            ' Invoke returns the response values in order; the single return value sits at index 0
            ' and is cast to the declared type.
            Dim results() As Object = Me.Invoke("CheckUser", New Object() {pseudoCity})
            Return CType(results(0),UserInfoDataSet)
        End Function
        
        Public Overloads Sub CheckUserAsync(ByVal pseudoCity As String)
            Me.CheckUserAsync(pseudoCity, Nothing)
        End Sub
        
        Public Overloads Sub CheckUserAsync(ByVal pseudoCity As String, ByVal userState As Object)
            ' The delegate is created on first use and reused for every later asynchronous call.
            If (Me.CheckUserOperationCompleted Is Nothing) Then
                Me.CheckUserOperationCompleted = AddressOf Me.OnCheckUserOperationCompleted
            End If
            Me.InvokeAsync("CheckUser", New Object() {pseudoCity}, Me.CheckUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckUserOperationCompleted(ByVal arg As Object)
            ' With no handler attached the result is dropped; otherwise results, any error, the
            ' cancelled flag and the caller's state are passed on rather than thrown.
            If (Not (Me.CheckUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckUserCompleted(Me, New CheckUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://zalravel.com/LogUser", RequestNamespace:="http://zalravel.com/", ResponseNamespace:="http://zalravel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogUser(ByVal agyinfo As String) As String
            ' Same request and response handling as CheckUser, but the lone result is a string.
            Dim results() As Object = Me.Invoke("LogUser", New Object() {agyinfo})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LogUserAsync(ByVal agyinfo As String)
            Me.LogUserAsync(agyinfo, Nothing)
        End Sub
        
        Public Overloads Sub LogUserAsync(ByVal agyinfo As String, ByVal userState As Object)
            ' Built lazily once, like the CheckUser delegate, and shared by all LogUser calls.
            If (Me.LogUserOperationCompleted Is Nothing) Then
                Me.LogUserOperationCompleted = AddressOf Me.OnLogUserOperationCompleted
            End If
            Me.InvokeAsync("LogUser", New Object() {agyinfo}, Me.LogUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogUserCompleted(Me, New LogUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState must be the same object passed to the Async overload that started the call.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Null or empty counts as non-local; any other string goes to System.Uri, which throws
            ' for relative or malformed values.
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
