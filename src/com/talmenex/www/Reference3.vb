Option Strict Off
Option Explicit On

Imports System

Namespace com.talmenex.www
    
    ''' <summary>
    ''' These delegates share their names with those in the zalravel namespace, but each
    ''' namespace makes them separate types.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CheckUserCompletedEventHandler(ByVal sender As Object, ByVal e As CheckUserCompletedEventArgs)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub LogUserCompletedEventHandler(ByVal sender As Object, ByVal e As LogUserCompletedEventArgs)
    
End Namespace
