Imports System
Imports System.CodeDom.Compiler

Namespace tr.com.efinans.connector
    
    ''' <summary>
    ''' One of four completion signatures, each typed to its own argument class. A handler written
    ''' for one belgeGonder variant therefore cannot be attached where another is expected.
    ''' </summary>
    <GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub belgeGonderCompletedEventHandler(ByVal sender As Object, ByVal e As belgeGonderCompletedEventArgs)
    
    <GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub belgeGonderExtCompletedEventHandler(ByVal sender As Object, ByVal e As belgeGonderExtCompletedEventArgs)
    
    <GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub belgeGonderExtWithValidateCompletedEventHandler(ByVal sender As Object, ByVal e As belgeGonderExtWithValidateCompletedEventArgs)
    
    <GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub belgeGonderWithValidateCompletedEventHandler(ByVal sender As Object, ByVal e As belgeGonderWithValidateCompletedEventArgs)
    
End Namespace
