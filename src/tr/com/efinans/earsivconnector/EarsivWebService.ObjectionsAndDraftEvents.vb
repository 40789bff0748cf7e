' Client-side SOAP calls for two invoice-objection operations on the e-archive service, plus
' completion events declared for several other operations. Each synchronous method passes its
' single input string to Invoke under the operation's name and casts the first returned element to
' earsivServiceResult. The asynchronous overloads hand the same input to InvokeAsync with a
' callback delegate that is created on first use and kept in a field. That callback raises the
' matching Completed event.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace tr.com.efinans.earsivconnector
    
    Partial Public Class EarsivWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaItirazEt(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Invoke looks up the proxy method by this name string to read its SOAP attributes, so
            ' the string must match the method's own name. With no out parameters, the results
            ' array holds only the return value, at index 0.
            Dim results() As Object = Me.Invoke("faturaItirazEt", New Object() {input})
            ' A missing return element comes back as Nothing and passes through the cast
            ' unchanged.
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub faturaItirazEtAsync(ByVal input As String)
            ' Forwards with userState set to Nothing, so handlers get no caller state to tell
            ' overlapping calls apart.
            Me.faturaItirazEtAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub faturaItirazEtAsync(ByVal input As String, ByVal userState As Object)
            ' The delegate is built once, and every later call reuses it.
            If (Me.faturaItirazEtOperationCompleted Is Nothing) Then
                Me.faturaItirazEtOperationCompleted = AddressOf Me.OnfaturaItirazEtOperationCompleted
            End If
            ' Returns without waiting for the response. The callback later receives an
            ' InvokeCompletedEventArgs holding the result, any error, the cancel flag and
            ' userState.
            Me.InvokeAsync("faturaItirazEt", New Object() {input}, Me.faturaItirazEtOperationCompleted, userState)
        End Sub
        
        Private Sub OnfaturaItirazEtOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome of the call, including any error, is dropped
            ' without notice.
            If (Not (Me.faturaItirazEtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole results array is passed on, and the event-args type extracts the value
                ' from it.
                RaiseEvent faturaItirazEtCompleted(Me, New faturaItirazEtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Event smsDurumSorgulaCompleted As smsDurumSorgulaCompletedEventHandler
        
        '''<remarks/>
        Public Event smsGonderCompleted As smsGonderCompletedEventHandler
        
        '''<remarks/>
        Public Event raporBolumRaporNoGuncelleImzalaCompleted As raporBolumRaporNoGuncelleImzalaCompletedEventHandler
        
        '''<remarks/>
        Public Event rapordaFaturaSorgulaCompleted As rapordaFaturaSorgulaCompletedEventHandler
        
        '''<remarks/>
        Public Event yapilandirmaAyarlariAlCompleted As yapilandirmaAyarlariAlCompletedEventHandler
        
        '''<remarks/>
        Public Event faturaTaslakOlusturCompleted As faturaTaslakOlusturCompletedEventHandler
        
        '''<remarks/>
        Public Event faturaTaslaktanOlusturCompleted As faturaTaslaktanOlusturCompletedEventHandler
        
        '''<remarks/>
        Public Event faturaTaslakSorgulaCompleted As faturaTaslakSorgulaCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaItirazKaldir(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Same call pattern as faturaItirazEt, only with this operation's name.
            Dim results() As Object = Me.Invoke("faturaItirazKaldir", New Object() {input})
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub faturaItirazKaldirAsync(ByVal input As String)
            ' Same as faturaItirazEtAsync: userState is Nothing.
            Me.faturaItirazKaldirAsync(input, Nothing)
        End Sub
        
    End Class
    
End Namespace
