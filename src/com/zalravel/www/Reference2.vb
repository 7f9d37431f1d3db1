' Two event-argument classes carry the outcome of asynchronous web service calls to their
' completion handlers. Each Friend constructor stores the raw results array and passes the error,
' cancellation flag and caller state to AsyncCompletedEventArgs. Reading Result first rethrows any
' stored failure, then casts the first array element to the expected type.
Option Strict Off
Option Explicit On

Imports System

Namespace com.zalravel.www
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckUserCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UserInfoDataSet
            Get
                ' Throws if the call failed or was cancelled, wrapping the stored error, so Result
                ' never returns a value from an unsuccessful call.
                Me.RaiseExceptionIfNecessary
                ' Only element 0 is read; a non-dataset value there makes CType throw an
                ' InvalidCastException.
                Return CType(Me.results(0),UserInfoDataSet)
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogUserCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element comes back as Nothing rather than raising an error.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
