' Handler signatures for the two completion events, each taking the sender and the matching
' event-argument class from this namespace.
Option Strict Off
Option Explicit On

Imports System

Namespace com.zalravel.www
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CheckUserCompletedEventHandler(ByVal sender As Object, ByVal e As CheckUserCompletedEventArgs)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub LogUserCompletedEventHandler(ByVal sender As Object, ByVal e As LogUserCompletedEventArgs)
    
End Namespace
