' Client-side SOAP proxy methods that send requests to a remote web service and turn its replies
' back into .NET values. Each remote operation follows the same path: a synchronous method packs
' its arguments into an object array for Invoke and casts the first result back. Paired Async
' overloads call InvokeAsync with a completion delegate that is created on first use and cached in
' a field. A private handler then converts the protocol's InvokeCompletedEventArgs into a public
' Completed event. The attribute on each synchronous method, its parameter names and order, and
' the operation-name strings together fix the XML sent on the wire, so all three must be changed
' together.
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
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so a handler of
        ''' gidenFaturalariArsiveKaldirCompleted sees UserState as Nothing and cannot use it to tell
        ''' this call apart from others started the same way.
        ''' </summary>
        Public Overloads Sub gidenFaturalariArsiveKaldirAsync(ByVal vergiTcKimlikNo As String, ByVal invoiceEttnListesi() As String)
            Me.gidenFaturalariArsiveKaldirAsync(vergiTcKimlikNo, invoiceEttnListesi, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the operation without blocking; the outcome arrives later through
        ''' gidenFaturalariArsiveKaldirCompleted. userState comes back unchanged in the event args'
        ''' UserState and is the token to pass to CancelAsync to cancel this particular call.
        ''' </summary>
        Public Overloads Sub gidenFaturalariArsiveKaldirAsync(ByVal vergiTcKimlikNo As String, ByVal invoiceEttnListesi() As String, ByVal userState As Object)
            ' The delegate is built only on the first call and kept in the field, so every later
            ' async call on this instance reuses the same delegate object instead of allocating a
            ' new one.
            If (Me.gidenFaturalariArsiveKaldirOperationCompleted Is Nothing) Then
                Me.gidenFaturalariArsiveKaldirOperationCompleted = AddressOf Me.OngidenFaturalariArsiveKaldirOperationCompleted
            End If
            ' The string must match exactly the name of the SOAP method on this class, because the
            ' protocol looks up that method's serialization metadata by name. The array must
            ' follow that method's parameter order, since values are matched to wire elements by
            ' position.
            Me.InvokeAsync("gidenFaturalariArsiveKaldir", New Object() {vergiTcKimlikNo, invoiceEttnListesi}, Me.gidenFaturalariArsiveKaldirOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync runs this callback when the reply, a fault or a cancellation arrives.
        ''' Because this operation returns nothing, it forwards only the error, the cancel flag and
        ''' the user state.
        ''' </summary>
        Private Sub OngidenFaturalariArsiveKaldirOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing while no handler is subscribed. In that case
            ' the cast and the event-args allocation are skipped, and the outcome, including any
            ' error, is not passed on.
            If (Not (Me.gidenFaturalariArsiveKaldirCompletedEvent) Is Nothing) Then
                ' The protocol hands the callback its InvokeCompletedEventArgs typed as Object, so
                ' the value is cast back before its fields are read; any other object here would
                ' raise InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' AsyncCompletedEventArgs carries no result value, so a handler learns whether the
                ' call succeeded only from Error and Cancelled.
                RaiseEvent gidenFaturalariArsiveKaldirCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped: the arguments are serialized as child elements of one element
        ''' named after the method, in the given request namespace, and the SOAPAction header is
        ''' empty. Unqualified form means those child elements carry no namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function kontorBilgisiGetir(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vknTckn As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal kontorTipi As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal kontorBirimi As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> kalanKontorBilgisi
            ' Invoke blocks until the reply arrives and throws on a SOAP fault or a transport
            ' failure. The array it returns holds the return value at index 0, followed by any out
            ' values.
            Dim results() As Object = Me.Invoke("kontorBilgisiGetir", New Object() {vknTckn, kontorTipi, kontorBirimi})
            ' The value is read from the unqualified return element of the response; if results(0)
            ' is Nothing, the cast also gives Nothing rather than throwing.
            Return CType(results(0),kalanKontorBilgisi)
        End Function
        
        ''' <summary>
        ''' Forwards the three query values with a Nothing userState to the four-argument overload.
        ''' </summary>
        Public Overloads Sub kontorBilgisiGetirAsync(ByVal vknTckn As String, ByVal kontorTipi As String, ByVal kontorBirimi As String)
            Me.kontorBilgisiGetirAsync(vknTckn, kontorTipi, kontorBirimi, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of kontorBilgisiGetir: the kalanKontorBilgisi reply is delivered
        ''' through kontorBilgisiGetirCompleted instead of a return value.
        ''' </summary>
        Public Overloads Sub kontorBilgisiGetirAsync(ByVal vknTckn As String, ByVal kontorTipi As String, ByVal kontorBirimi As String, ByVal userState As Object)
            If (Me.kontorBilgisiGetirOperationCompleted Is Nothing) Then
                Me.kontorBilgisiGetirOperationCompleted = AddressOf Me.OnkontorBilgisiGetirOperationCompleted
            End If
            ' The three strings must keep kontorBilgisiGetir's order. Swapping kontorTipi and
            ' kontorBirimi would still compile, because both are strings, but each value would
            ' then be sent under the other's element.
            Me.InvokeAsync("kontorBilgisiGetir", New Object() {vknTckn, kontorTipi, kontorBirimi}, Me.kontorBilgisiGetirOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the handlers for operations that return nothing, this one passes
        ''' invokeArgs.Results along, so the reply array reaches the handler's event args.
        ''' </summary>
        Private Sub OnkontorBilgisiGetirOperationCompleted(ByVal arg As Object)
            If (Not (Me.kontorBilgisiGetirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same kind of array Invoke returns synchronously, with the reply
                ' at index 0. It travels together with Error, Cancelled and UserState in one args
                ' object.
                RaiseEvent kontorBilgisiGetirCompleted(Me, New kontorBilgisiGetirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The response element for this operation is named belgeOid rather than return, so the
        ''' serializer expects that element name in the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function temelKontrollerIleBelgeGonder(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> ByVal veri() As Byte, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeHash As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal mimeType As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeVersiyon As String) As <System.Xml.Serialization.XmlElementAttribute("belgeOid", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' veri is marked base64Binary and nullable, so the byte array is sent as base64 text,
            ' and a Nothing array is sent as an explicit nil element rather than left out. The
            ' string arguments carry no such flag.
            Dim results() As Object = Me.Invoke("temelKontrollerIleBelgeGonder", New Object() {vergiTcKimlikNo, belgeNo, veri, belgeHash, mimeType, belgeVersiyon})
            ' The string comes from the belgeOid element of the response; when results(0) is
            ' Nothing, the cast gives Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Six-argument convenience overload that forwards everything with a Nothing userState.
        ''' </summary>
        Public Overloads Sub temelKontrollerIleBelgeGonderAsync(ByVal vergiTcKimlikNo As String, ByVal belgeNo As String, ByVal veri() As Byte, ByVal belgeHash As String, ByVal mimeType As String, ByVal belgeVersiyon As String)
            Me.temelKontrollerIleBelgeGonderAsync(vergiTcKimlikNo, belgeNo, veri, belgeHash, mimeType, belgeVersiyon, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async counterpart of temelKontrollerIleBelgeGonder; the belgeOid string reaches
        ''' subscribers through temelKontrollerIleBelgeGonderCompleted.
        ''' </summary>
        Public Overloads Sub temelKontrollerIleBelgeGonderAsync(ByVal vergiTcKimlikNo As String, ByVal belgeNo As String, ByVal veri() As Byte, ByVal belgeHash As String, ByVal mimeType As String, ByVal belgeVersiyon As String, ByVal userState As Object)
            If (Me.temelKontrollerIleBelgeGonderOperationCompleted Is Nothing) Then
                Me.temelKontrollerIleBelgeGonderOperationCompleted = AddressOf Me.OntemelKontrollerIleBelgeGonderOperationCompleted
            End If
            ' The six values follow temelKontrollerIleBelgeGonder's parameter order, with veri in
            ' third place, because the array is mapped to wire elements by index.
            Me.InvokeAsync("temelKontrollerIleBelgeGonder", New Object() {vergiTcKimlikNo, belgeNo, veri, belgeHash, mimeType, belgeVersiyon}, Me.temelKontrollerIleBelgeGonderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for temelKontrollerIleBelgeGonder; it does any work only when the
        ''' event has at least one subscriber.
        ''' </summary>
        Private Sub OntemelKontrollerIleBelgeGonderOperationCompleted(ByVal arg As Object)
            If (Not (Me.temelKontrollerIleBelgeGonderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply array is wrapped in temelKontrollerIleBelgeGonderCompletedEventArgs
                ' together with the protocol's error, cancel flag and userState.
                RaiseEvent temelKontrollerIleBelgeGonderCompleted(Me, New temelKontrollerIleBelgeGonderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter order differs from temelKontrollerIleBelgeGonder: belgeVersiyon comes
        ''' second and veri third. The result is a nullable base64 byte array read from the return
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function csXmlOnizleme(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeVersiyon As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> ByVal veri() As Byte, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeFormati As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal xsltAdi As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> Byte()
            ' Six arguments in declared order. belgeFormati, xsltAdi and belgeTuru are all
            ' strings, so a misordered array still compiles but sends each value under the wrong
            ' element.
            Dim results() As Object = Me.Invoke("csXmlOnizleme", New Object() {vergiTcKimlikNo, belgeVersiyon, veri, belgeFormati, xsltAdi, belgeTuru})
            ' The return element is decoded from base64 into the byte array. A nil element yields
            ' Nothing, so callers should check for Nothing before reading Length.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState to the seven-argument overload.
        ''' </summary>
        Public Overloads Sub csXmlOnizlemeAsync(ByVal vergiTcKimlikNo As String, ByVal belgeVersiyon As String, ByVal veri() As Byte, ByVal belgeFormati As String, ByVal xsltAdi As String, ByVal belgeTuru As String)
            Me.csXmlOnizlemeAsync(vergiTcKimlikNo, belgeVersiyon, veri, belgeFormati, xsltAdi, belgeTuru, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of csXmlOnizleme; the resulting bytes arrive through
        ''' csXmlOnizlemeCompleted.
        ''' </summary>
        Public Overloads Sub csXmlOnizlemeAsync(ByVal vergiTcKimlikNo As String, ByVal belgeVersiyon As String, ByVal veri() As Byte, ByVal belgeFormati As String, ByVal xsltAdi As String, ByVal belgeTuru As String, ByVal userState As Object)
            If (Me.csXmlOnizlemeOperationCompleted Is Nothing) Then
                Me.csXmlOnizlemeOperationCompleted = AddressOf Me.OncsXmlOnizlemeOperationCompleted
            End If
            ' The literal ties this call to csXmlOnizleme's SOAP metadata, so renaming that method
            ' means changing this string as well.
            Me.InvokeAsync("csXmlOnizleme", New Object() {vergiTcKimlikNo, belgeVersiyon, veri, belgeFormati, xsltAdi, belgeTuru}, Me.csXmlOnizlemeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for csXmlOnizleme; it is skipped entirely when no handler is
        ''' subscribed.
        ''' </summary>
        Private Sub OncsXmlOnizlemeOperationCompleted(ByVal arg As Object)
            If (Not (Me.csXmlOnizlemeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' csXmlOnizlemeCompletedEventArgs receives the raw Results array along with the
                ' error, cancel flag and state.
                RaiseEvent csXmlOnizlemeCompleted(Me, New csXmlOnizlemeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same arguments as csXmlOnizleme minus belgeFormati, five in all, and returns a
        ''' nullable base64 byte array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function csXmlToUbl(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeVersiyon As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> ByVal veri() As Byte, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal xsltAdi As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> Byte()
            ' For example, Nothing for veri sends a nil veri element, while Nothing for xsltAdi
            ' leaves that element out, because the string parameter has no IsNullable flag.
            Dim results() As Object = Me.Invoke("csXmlToUbl", New Object() {vergiTcKimlikNo, belgeVersiyon, veri, xsltAdi, belgeTuru})
            ' Cast of the decoded return bytes; the result is Nothing when the reply's return
            ' element is nil.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards the five arguments with a Nothing userState.
        ''' </summary>
        Public Overloads Sub csXmlToUblAsync(ByVal vergiTcKimlikNo As String, ByVal belgeVersiyon As String, ByVal veri() As Byte, ByVal xsltAdi As String, ByVal belgeTuru As String)
            Me.csXmlToUblAsync(vergiTcKimlikNo, belgeVersiyon, veri, xsltAdi, belgeTuru, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of csXmlToUbl; the result arrives through csXmlToUblCompleted with this
        ''' userState attached.
        ''' </summary>
        Public Overloads Sub csXmlToUblAsync(ByVal vergiTcKimlikNo As String, ByVal belgeVersiyon As String, ByVal veri() As Byte, ByVal xsltAdi As String, ByVal belgeTuru As String, ByVal userState As Object)
            If (Me.csXmlToUblOperationCompleted Is Nothing) Then
                Me.csXmlToUblOperationCompleted = AddressOf Me.OncsXmlToUblOperationCompleted
            End If
            ' Five values in csXmlToUbl's order: no belgeFormati slot, so xsltAdi sits fourth here
            ' rather than fifth as in csXmlOnizleme.
            Me.InvokeAsync("csXmlToUbl", New Object() {vergiTcKimlikNo, belgeVersiyon, veri, xsltAdi, belgeTuru}, Me.csXmlToUblOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for csXmlToUbl; without subscribers, nothing is cast or raised.
        ''' </summary>
        Private Sub OncsXmlToUblOperationCompleted(ByVal arg As Object)
            If (Not (Me.csXmlToUblCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply array is passed to csXmlToUblCompletedEventArgs for the handler.
                RaiseEvent csXmlToUblCompleted(Me, New csXmlToUblCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes four arguments, with no belgeVersiyon or xsltAdi, unlike the two csXml calls. veri
        ''' is second here instead of third.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ublOnizleme(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> ByVal veri() As Byte, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeFormati As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> Byte()
            ' Array order follows ublOnizleme's signature, which is what the serializer uses to
            ' name each element.
            Dim results() As Object = Me.Invoke("ublOnizleme", New Object() {vergiTcKimlikNo, veri, belgeFormati, belgeTuru})
            ' Returns the decoded bytes, or Nothing for a nil return element.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub ublOnizlemeAsync(ByVal vergiTcKimlikNo As String, ByVal veri() As Byte, ByVal belgeFormati As String, ByVal belgeTuru As String)
            Me.ublOnizlemeAsync(vergiTcKimlikNo, veri, belgeFormati, belgeTuru, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of ublOnizleme, completing through ublOnizlemeCompleted.
        ''' </summary>
        Public Overloads Sub ublOnizlemeAsync(ByVal vergiTcKimlikNo As String, ByVal veri() As Byte, ByVal belgeFormati As String, ByVal belgeTuru As String, ByVal userState As Object)
            If (Me.ublOnizlemeOperationCompleted Is Nothing) Then
                Me.ublOnizlemeOperationCompleted = AddressOf Me.OnublOnizlemeOperationCompleted
            End If
            ' Four values, matching ublOnizleme's parameters one for one.
            Me.InvokeAsync("ublOnizleme", New Object() {vergiTcKimlikNo, veri, belgeFormati, belgeTuru}, Me.ublOnizlemeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for ublOnizleme; it runs its body only when subscribed.
        ''' </summary>
        Private Sub OnublOnizlemeOperationCompleted(ByVal arg As Object)
            If (Not (Me.ublOnizlemeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ublOnizlemeCompletedEventArgs carries the reply array plus the completion
                ' status.
                RaiseEvent ublOnizlemeCompleted(Me, New ublOnizlemeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A Sub: the reply carries no return element, so success is signalled only by the absence
        ''' of an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub erpBilgileriBelirle(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal erpBilgileri As erpBilgileri)
            ' The erpBilgileri object is serialized by XmlSerializer into a nested erpBilgileri
            ' element. The array Invoke returns is discarded because there is no value to read.
            Me.Invoke("erpBilgileriBelirle", New Object() {vergiTcKimlikNo, erpBilgileri})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub erpBilgileriBelirleAsync(ByVal vergiTcKimlikNo As String, ByVal erpBilgileri As erpBilgileri)
            Me.erpBilgileriBelirleAsync(vergiTcKimlikNo, erpBilgileri, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of erpBilgileriBelirle; completion is reported through
        ''' erpBilgileriBelirleCompleted.
        ''' </summary>
        Public Overloads Sub erpBilgileriBelirleAsync(ByVal vergiTcKimlikNo As String, ByVal erpBilgileri As erpBilgileri, ByVal userState As Object)
            If (Me.erpBilgileriBelirleOperationCompleted Is Nothing) Then
                Me.erpBilgileriBelirleOperationCompleted = AddressOf Me.OnerpBilgileriBelirleOperationCompleted
            End If
            ' Two values in erpBilgileriBelirle's order: the identifier string, then the object.
            Me.InvokeAsync("erpBilgileriBelirle", New Object() {vergiTcKimlikNo, erpBilgileri}, Me.erpBilgileriBelirleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for erpBilgileriBelirle, which has no result to forward.
        ''' </summary>
        Private Sub OnerpBilgileriBelirleOperationCompleted(ByVal arg As Object)
            If (Not (Me.erpBilgileriBelirleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the error, cancel flag and state are reported, since the operation returns
                ' nothing.
                RaiseEvent erpBilgileriBelirleCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ettnler is an array marked XmlElementAttribute("ettnler"), so each string is sent as its
        ''' own ettnler element with no wrapping element. Two entries, for example, produce two
        ''' sibling ettnler elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gelenTasinanBelgeleriIndir(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute("ettnler", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ettnler() As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeFormati As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> Byte()
            ' Both an empty array and Nothing send no ettnler elements at all.
            Dim results() As Object = Me.Invoke("gelenTasinanBelgeleriIndir", New Object() {vergiTcKimlikNo, ettnler, belgeFormati})
            ' The response is one nullable base64 byte array, not one item per requested entry.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub gelenTasinanBelgeleriIndirAsync(ByVal vergiTcKimlikNo As String, ByVal ettnler() As String, ByVal belgeFormati As String)
            Me.gelenTasinanBelgeleriIndirAsync(vergiTcKimlikNo, ettnler, belgeFormati, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of gelenTasinanBelgeleriIndir, completing through
        ''' gelenTasinanBelgeleriIndirCompleted.
        ''' </summary>
        Public Overloads Sub gelenTasinanBelgeleriIndirAsync(ByVal vergiTcKimlikNo As String, ByVal ettnler() As String, ByVal belgeFormati As String, ByVal userState As Object)
            If (Me.gelenTasinanBelgeleriIndirOperationCompleted Is Nothing) Then
                Me.gelenTasinanBelgeleriIndirOperationCompleted = AddressOf Me.OngelenTasinanBelgeleriIndirOperationCompleted
            End If
            ' The ettnler array is placed as the second element, matching the synchronous method.
            Me.InvokeAsync("gelenTasinanBelgeleriIndir", New Object() {vergiTcKimlikNo, ettnler, belgeFormati}, Me.gelenTasinanBelgeleriIndirOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for gelenTasinanBelgeleriIndir; it is raised only when subscribed.
        ''' </summary>
        Private Sub OngelenTasinanBelgeleriIndirOperationCompleted(ByVal arg As Object)
            If (Not (Me.gelenTasinanBelgeleriIndirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the reply array to gelenTasinanBelgeleriIndirCompletedEventArgs.
                RaiseEvent gelenTasinanBelgeleriIndirCompleted(Me, New gelenTasinanBelgeleriIndirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same signature and wire shape as gelenTasinanBelgeleriIndir. Only the operation
        ''' name, and so the wrapper element, tells the two requests apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gidenTasinanBelgeleriIndir(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute("ettnler", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ettnler() As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeFormati As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> Byte()
            ' Using the wrong operation-name string here would send the request as the other
            ' operation, with identical arguments.
            Dim results() As Object = Me.Invoke("gidenTasinanBelgeleriIndir", New Object() {vergiTcKimlikNo, ettnler, belgeFormati})
            ' Returns the decoded bytes, or Nothing for a nil return element.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub gidenTasinanBelgeleriIndirAsync(ByVal vergiTcKimlikNo As String, ByVal ettnler() As String, ByVal belgeFormati As String)
            Me.gidenTasinanBelgeleriIndirAsync(vergiTcKimlikNo, ettnler, belgeFormati, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of gidenTasinanBelgeleriIndir, completing through
        ''' gidenTasinanBelgeleriIndirCompleted.
        ''' </summary>
        Public Overloads Sub gidenTasinanBelgeleriIndirAsync(ByVal vergiTcKimlikNo As String, ByVal ettnler() As String, ByVal belgeFormati As String, ByVal userState As Object)
            If (Me.gidenTasinanBelgeleriIndirOperationCompleted Is Nothing) Then
                Me.gidenTasinanBelgeleriIndirOperationCompleted = AddressOf Me.OngidenTasinanBelgeleriIndirOperationCompleted
            End If
            ' Argument order matches gidenTasinanBelgeleriIndir.
            Me.InvokeAsync("gidenTasinanBelgeleriIndir", New Object() {vergiTcKimlikNo, ettnler, belgeFormati}, Me.gidenTasinanBelgeleriIndirOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for gidenTasinanBelgeleriIndir; it does work only with subscribers.
        ''' </summary>
        Private Sub OngidenTasinanBelgeleriIndirOperationCompleted(ByVal arg As Object)
            If (Not (Me.gidenTasinanBelgeleriIndirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply array goes into gidenTasinanBelgeleriIndirCompletedEventArgs.
                RaiseEvent gidenTasinanBelgeleriIndirCompleted(Me, New gidenTasinanBelgeleriIndirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A Sub taking a list sent as repeated despatchEttnListesi elements. Because that name is
        ''' set explicitly, renaming the parameter does not change the wire element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub gelenIrsaliyeleriArsiveKaldir(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute("despatchEttnListesi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal despatchEttnListesi() As String)
            ' No result is read; a fault from the server surfaces as an exception from Invoke.
            Me.Invoke("gelenIrsaliyeleriArsiveKaldir", New Object() {vergiTcKimlikNo, despatchEttnListesi})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub gelenIrsaliyeleriArsiveKaldirAsync(ByVal vergiTcKimlikNo As String, ByVal despatchEttnListesi() As String)
            Me.gelenIrsaliyeleriArsiveKaldirAsync(vergiTcKimlikNo, despatchEttnListesi, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of gelenIrsaliyeleriArsiveKaldir; completion is reported through
        ''' gelenIrsaliyeleriArsiveKaldirCompleted.
        ''' </summary>
        Public Overloads Sub gelenIrsaliyeleriArsiveKaldirAsync(ByVal vergiTcKimlikNo As String, ByVal despatchEttnListesi() As String, ByVal userState As Object)
            If (Me.gelenIrsaliyeleriArsiveKaldirOperationCompleted Is Nothing) Then
                Me.gelenIrsaliyeleriArsiveKaldirOperationCompleted = AddressOf Me.OngelenIrsaliyeleriArsiveKaldirOperationCompleted
            End If
            ' Two values in gelenIrsaliyeleriArsiveKaldir's order.
            Me.InvokeAsync("gelenIrsaliyeleriArsiveKaldir", New Object() {vergiTcKimlikNo, despatchEttnListesi}, Me.gelenIrsaliyeleriArsiveKaldirOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for gelenIrsaliyeleriArsiveKaldir, which has no result.
        ''' </summary>
        Private Sub OngelenIrsaliyeleriArsiveKaldirOperationCompleted(ByVal arg As Object)
            If (Not (Me.gelenIrsaliyeleriArsiveKaldirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Reports only the error, cancel flag and state.
                RaiseEvent gelenIrsaliyeleriArsiveKaldirCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same wire shape as gelenIrsaliyeleriArsiveKaldir; the operation name alone
        ''' separates them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub gidenIrsaliyeleriArsiveKaldir(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute("despatchEttnListesi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal despatchEttnListesi() As String)
            ' The returned array is discarded; errors surface as exceptions.
            Me.Invoke("gidenIrsaliyeleriArsiveKaldir", New Object() {vergiTcKimlikNo, despatchEttnListesi})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub gidenIrsaliyeleriArsiveKaldirAsync(ByVal vergiTcKimlikNo As String, ByVal despatchEttnListesi() As String)
            Me.gidenIrsaliyeleriArsiveKaldirAsync(vergiTcKimlikNo, despatchEttnListesi, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of gidenIrsaliyeleriArsiveKaldir, completing through
        ''' gidenIrsaliyeleriArsiveKaldirCompleted.
        ''' </summary>
        Public Overloads Sub gidenIrsaliyeleriArsiveKaldirAsync(ByVal vergiTcKimlikNo As String, ByVal despatchEttnListesi() As String, ByVal userState As Object)
            If (Me.gidenIrsaliyeleriArsiveKaldirOperationCompleted Is Nothing) Then
                Me.gidenIrsaliyeleriArsiveKaldirOperationCompleted = AddressOf Me.OngidenIrsaliyeleriArsiveKaldirOperationCompleted
            End If
            ' Two values in the synchronous method's order.
            Me.InvokeAsync("gidenIrsaliyeleriArsiveKaldir", New Object() {vergiTcKimlikNo, despatchEttnListesi}, Me.gidenIrsaliyeleriArsiveKaldirOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for gidenIrsaliyeleriArsiveKaldir, which has no result.
        ''' </summary>
        Private Sub OngidenIrsaliyeleriArsiveKaldirOperationCompleted(ByVal arg As Object)
            If (Not (Me.gidenIrsaliyeleriArsiveKaldirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards only the completion status, with no result.
                RaiseEvent gidenIrsaliyeleriArsiveKaldirCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The two date bounds are plain strings, so no date format is checked here; the server
        ''' receives whatever text is passed. The result is an array of serviceReturnType read from
        ''' return elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gidenBelgeTutarBilgileriSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal baslangicGonderimTarihi As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal bitisGonderimTarihi As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType()
            ' Four values in declared order; the two date strings would be swapped silently if
            ' reordered, since both are strings.
            Dim results() As Object = Me.Invoke("gidenBelgeTutarBilgileriSorgula", New Object() {vergiTcKimlikNo, belgeTuru, baslangicGonderimTarihi, bitisGonderimTarihi})
            ' results(0) holds the whole deserialized array, which is cast to serviceReturnType()
            ' in one step.
            Return CType(results(0),serviceReturnType())
        End Function
        
    End Class
    
End Namespace
