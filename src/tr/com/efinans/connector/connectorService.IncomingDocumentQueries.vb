' Wraps two remote SOAP operations on incoming documents, one returning a single serviceReturnType
' and one returning an array of them, as members of the client proxy class. Each operation is
' reachable three ways: a blocking function that calls Invoke, and two async overloads where the
' shorter one forwards to the longer with a null user state. The longer overload calls InvokeAsync
' with a per-operation delegate field, and the private completion handler turns the library's
' InvokeCompletedEventArgs into the operation's own completed event. The delegate field is created
' on the first async call and reused afterwards.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace tr.com.efinans.connector
    
    Partial Public Class connectorService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gelenBelgeDurumSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ettn As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType
            ' Invoke maps this array by position onto the parameters of the method with the given
            ' name, so the element order must match the function's parameter order. The three
            ' values are sent as unqualified child elements of the request wrapper.
            Dim results() As Object = Me.Invoke("gelenBelgeDurumSorgula", New Object() {vergiTcKimlikNo, ettn, belgeTuru})
            ' Element zero holds the deserialized "return" element of the wrapped response.
            Return CType(results(0),serviceReturnType)
        End Function
        
        '''<remarks/>
        Public Overloads Sub gelenBelgeDurumSorgulaAsync(ByVal vergiTcKimlikNo As String, ByVal ettn As String, ByVal belgeTuru As String)
            ' Passing Nothing as the user state means handlers of the completed event cannot tell
            ' overlapping calls apart.
            Me.gelenBelgeDurumSorgulaAsync(vergiTcKimlikNo, ettn, belgeTuru, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub gelenBelgeDurumSorgulaAsync(ByVal vergiTcKimlikNo As String, ByVal ettn As String, ByVal belgeTuru As String, ByVal userState As Object)
            ' The delegate is built only once, so repeated async calls share one callback
            ' instance.
            If (Me.gelenBelgeDurumSorgulaOperationCompleted Is Nothing) Then
                Me.gelenBelgeDurumSorgulaOperationCompleted = AddressOf Me.OngelenBelgeDurumSorgulaOperationCompleted
            End If
            ' InvokeAsync returns at once; the callback runs when the response or an error arrives
            ' and gets userState back unchanged.
            Me.InvokeAsync("gelenBelgeDurumSorgula", New Object() {vergiTcKimlikNo, ettn, belgeTuru}, Me.gelenBelgeDurumSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OngelenBelgeDurumSorgulaOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, nothing is raised, and the result or error of this call
            ' is dropped.
            If (Not (Me.gelenBelgeDurumSorgulaCompletedEvent) Is Nothing) Then
                ' The protocol base class passes its completion data as InvokeCompletedEventArgs,
                ' so this cast matches what InvokeAsync supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gelenBelgeDurumSorgulaCompleted(Me, New gelenBelgeDurumSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gelenBelgeleriListele(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sonAlinanBelgeSiraNumarasi As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType()
            ' The second value is sent as a string, not a number, so the caller must format it the
            ' way the service expects.
            Dim results() As Object = Me.Invoke("gelenBelgeleriListele", New Object() {vergiTcKimlikNo, sonAlinanBelgeSiraNumarasi, belgeTuru})
            ' The whole "return" content is deserialized as an array of serviceReturnType and
            ' taken from element zero.
            Return CType(results(0),serviceReturnType())
        End Function
        
        '''<remarks/>
        Public Overloads Sub gelenBelgeleriListeleAsync(ByVal vergiTcKimlikNo As String, ByVal sonAlinanBelgeSiraNumarasi As String, ByVal belgeTuru As String)
            ' Same forwarding as the single-document overload, with no user state.
            Me.gelenBelgeleriListeleAsync(vergiTcKimlikNo, sonAlinanBelgeSiraNumarasi, belgeTuru, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub gelenBelgeleriListeleAsync(ByVal vergiTcKimlikNo As String, ByVal sonAlinanBelgeSiraNumarasi As String, ByVal belgeTuru As String, ByVal userState As Object)
            ' The list operation keeps its own delegate field, separate from the status query's.
            If (Me.gelenBelgeleriListeleOperationCompleted Is Nothing) Then
                Me.gelenBelgeleriListeleOperationCompleted = AddressOf Me.OngelenBelgeleriListeleOperationCompleted
            End If
            ' The argument order matches gelenBelgeleriListele's parameter order, as the
            ' synchronous call also requires.
            Me.InvokeAsync("gelenBelgeleriListele", New Object() {vergiTcKimlikNo, sonAlinanBelgeSiraNumarasi, belgeTuru}, Me.gelenBelgeleriListeleOperationCompleted, userState)
        End Sub
        
        Private Sub OngelenBelgeleriListeleOperationCompleted(ByVal arg As Object)
            ' As with the status query, results and errors are discarded when no handler is
            ' subscribed.
            If (Not (Me.gelenBelgeleriListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gelenBelgeleriListeleCompleted(Me, New gelenBelgeleriListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
