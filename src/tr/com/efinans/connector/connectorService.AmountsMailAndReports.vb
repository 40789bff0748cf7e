' Client-side SOAP proxy operations for a remote connector web service. Each operation has a
' blocking method and an event-based asynchronous pair. The blocking method calls the inherited
' Invoke and casts the first element of the returned object array. The short async overload
' forwards to the long one with a Nothing userState. The long one caches a SendOrPostCallback in a
' per-operation field and passes the operation name, the positional argument array and that
' callback to InvokeAsync. When the call ends, the matching private On...Completed handler raises
' the public ...Completed event, but only if a handler is attached at that moment. Operations with
' a result hand the whole Results array to their own event-args type, while operations without one
' raise a plain AsyncCompletedEventArgs.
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
        ''' Passes Nothing as userState, so the completed event's UserState is Nothing and handlers
        ''' cannot tell two outstanding calls of this operation apart by it.
        ''' </summary>
        Public Overloads Sub gidenBelgeTutarBilgileriSorgulaAsync(ByVal vergiTcKimlikNo As String, ByVal belgeTuru As String, ByVal baslangicGonderimTarihi As String, ByVal bitisGonderimTarihi As String)
            Me.gidenBelgeTutarBilgileriSorgulaAsync(vergiTcKimlikNo, belgeTuru, baslangicGonderimTarihi, bitisGonderimTarihi, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request is queued. The answer, or a remote fault, reaches the
        ''' caller only through the gidenBelgeTutarBilgileriSorgulaCompleted event's Results and
        ''' Error, not as a return value.
        ''' </summary>
        Public Overloads Sub gidenBelgeTutarBilgileriSorgulaAsync(ByVal vergiTcKimlikNo As String, ByVal belgeTuru As String, ByVal baslangicGonderimTarihi As String, ByVal bitisGonderimTarihi As String, ByVal userState As Object)
            ' The callback delegate is built on first use and kept in the field. Every later call
            ' on this proxy instance reuses it instead of creating a new delegate.
            If (Me.gidenBelgeTutarBilgileriSorgulaOperationCompleted Is Nothing) Then
                Me.gidenBelgeTutarBilgileriSorgulaOperationCompleted = AddressOf Me.OngidenBelgeTutarBilgileriSorgulaOperationCompleted
            End If
            ' The operation name must match the attributed method the base class looks up for this
            ' call. The four values must follow that method's parameter order, because the base
            ' class pairs array items with parameters by position, so swapping two sends each
            ' value under the other's element name. userState comes back unchanged in the event
            ' args and can also be given to CancelAsync to cancel this one call.
            Me.InvokeAsync("gidenBelgeTutarBilgileriSorgula", New Object() {vergiTcKimlikNo, belgeTuru, baslangicGonderimTarihi, bitisGonderimTarihi}, Me.gidenBelgeTutarBilgileriSorgulaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes. The object it receives is the InvokeCompletedEventArgs
        ''' the base class hands to the callback, which is why the direct CType is used.
        ''' </summary>
        Private Sub OngidenBelgeTutarBilgileriSorgulaOperationCompleted(ByVal arg As Object)
            ' The subscription is checked at completion, not at start. A handler attached while
            ' the request is in flight still gets the outcome; if none is attached, the result and
            ' any error are dropped without notice.
            If (Not (Me.gidenBelgeTutarBilgileriSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is forwarded, so the event-args type decides which
                ' element it exposes; Error, Cancelled and UserState are copied across as they
                ' are.
                RaiseEvent gidenBelgeTutarBilgileriSorgulaCompleted(Me, New gidenBelgeTutarBilgileriSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking form: the calling thread waits for the full HTTP round trip. Wrapped literal
        ''' document style sends the four parameters as child elements of one wrapper element named
        ''' after the operation. Unqualified leaves those child elements without a namespace, while
        ''' the wrapper sits in RequestNamespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gelenBelgeTutarBilgileriSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal baslangicGelisTarihi As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal bitisGelisTarihi As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType()
            ' Invoke returns the response values as an object array whose first element is the
            ' return value. A SOAP fault from the server is thrown here as a SoapException instead
            ' of being returned.
            Dim results() As Object = Me.Invoke("gelenBelgeTutarBilgileriSorgula", New Object() {vergiTcKimlikNo, belgeTuru, baslangicGelisTarihi, bitisGelisTarihi})
            ' The deserializer has already built a serviceReturnType array, so CType only narrows
            ' the static type from Object; any other runtime type would raise
            ' InvalidCastException.
            Return CType(results(0),serviceReturnType())
        End Function
        
        ''' <summary>
        ''' Short form with no userState; use the longer overload when several of these queries may
        ''' run at once and the handler must match each result to its request.
        ''' </summary>
        Public Overloads Sub gelenBelgeTutarBilgileriSorgulaAsync(ByVal vergiTcKimlikNo As String, ByVal belgeTuru As String, ByVal baslangicGelisTarihi As String, ByVal bitisGelisTarihi As String)
            Me.gelenBelgeTutarBilgileriSorgulaAsync(vergiTcKimlikNo, belgeTuru, baslangicGelisTarihi, bitisGelisTarihi, Nothing)
        End Sub
        
        Public Overloads Sub gelenBelgeTutarBilgileriSorgulaAsync(ByVal vergiTcKimlikNo As String, ByVal belgeTuru As String, ByVal baslangicGelisTarihi As String, ByVal bitisGelisTarihi As String, ByVal userState As Object)
            ' In this code the field is only ever assigned this one handler, so the Nothing check
            ' just avoids rebuilding the delegate on each call.
            If (Me.gelenBelgeTutarBilgileriSorgulaOperationCompleted Is Nothing) Then
                Me.gelenBelgeTutarBilgileriSorgulaOperationCompleted = AddressOf Me.OngelenBelgeTutarBilgileriSorgulaOperationCompleted
            End If
            ' baslangicGelisTarihi and bitisGelisTarihi are plain strings passed through with no
            ' parsing or validation on the client, so their format and their order are left
            ' entirely to the service.
            Me.InvokeAsync("gelenBelgeTutarBilgileriSorgula", New Object() {vergiTcKimlikNo, belgeTuru, baslangicGelisTarihi, bitisGelisTarihi}, Me.gelenBelgeTutarBilgileriSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OngelenBelgeTutarBilgileriSorgulaOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the outcome of gelenBelgeTutarBilgileriSorgula is thrown away,
            ' including a server fault. Callers that depend on errors must attach the handler
            ' before the call can complete.
            If (Not (Me.gelenBelgeTutarBilgileriSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This operation returns data, so it uses its own event-args type that receives
                ' invokeArgs.Results, unlike the mail and cancel operations below.
                RaiseEvent gelenBelgeTutarBilgileriSorgulaCompleted(Me, New gelenBelgeTutarBilgileriSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No return value: success is signalled only by Invoke returning without an exception. The
        ''' six strings are sent in declaration order as unqualified child elements of the
        ''' faturaMailGonder wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub faturaMailGonder(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vknTckn As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal inOut As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal UUID As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal faturaNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal alicilar As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeFormati As String)
            ' The object array Invoke returns is ignored because the operation declares no result.
            ' A fault still propagates to the caller as an exception.
            Me.Invoke("faturaMailGonder", New Object() {vknTckn, inOut, UUID, faturaNo, alicilar, belgeFormati})
        End Sub
        
        Public Overloads Sub faturaMailGonderAsync(ByVal vknTckn As String, ByVal inOut As String, ByVal UUID As String, ByVal faturaNo As String, ByVal alicilar As String, ByVal belgeFormati As String)
            ' Nothing for userState keeps the call anonymous in the completed event.
            Me.faturaMailGonderAsync(vknTckn, inOut, UUID, faturaNo, alicilar, belgeFormati, Nothing)
        End Sub
        
        ''' <summary>
        ''' alicilar and belgeFormati are single strings passed through unchanged, so any list
        ''' format inside alicilar is not checked here.
        ''' </summary>
        Public Overloads Sub faturaMailGonderAsync(ByVal vknTckn As String, ByVal inOut As String, ByVal UUID As String, ByVal faturaNo As String, ByVal alicilar As String, ByVal belgeFormati As String, ByVal userState As Object)
            ' faturaMailGonderOperationCompleted is created once per proxy instance and then
            ' shared by every later asynchronous call to this operation.
            If (Me.faturaMailGonderOperationCompleted Is Nothing) Then
                Me.faturaMailGonderOperationCompleted = AddressOf Me.OnfaturaMailGonderOperationCompleted
            End If
            ' The argument order here must stay identical to the one in faturaMailGonder, since
            ' the asynchronous path maps the array onto that method's parameters by position.
            Me.InvokeAsync("faturaMailGonder", New Object() {vknTckn, inOut, UUID, faturaNo, alicilar, belgeFormati}, Me.faturaMailGonderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for an operation without a result, so there is no Results array to
        ''' unpack.
        ''' </summary>
        Private Sub OnfaturaMailGonderOperationCompleted(ByVal arg As Object)
            If (Not (Me.faturaMailGonderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A plain AsyncCompletedEventArgs carries only Error, Cancelled and UserState.
                ' Handlers must treat a Nothing Error with Cancelled False as success, because
                ' there is no Result property to read.
                RaiseEvent faturaMailGonderCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as faturaMailGonder, but the fourth parameter is irsaliyeNo. The element
        ''' names sent come from these parameter names, so renaming a parameter changes the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub irsaliyeMailGonder(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vknTckn As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal inOut As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal UUID As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal irsaliyeNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal alicilar As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeFormati As String)
            ' Fire-and-forget from the result side: only an exception signals failure.
            Me.Invoke("irsaliyeMailGonder", New Object() {vknTckn, inOut, UUID, irsaliyeNo, alicilar, belgeFormati})
        End Sub
        
        Public Overloads Sub irsaliyeMailGonderAsync(ByVal vknTckn As String, ByVal inOut As String, ByVal UUID As String, ByVal irsaliyeNo As String, ByVal alicilar As String, ByVal belgeFormati As String)
            ' Forwards to the full overload with userState Nothing.
            Me.irsaliyeMailGonderAsync(vknTckn, inOut, UUID, irsaliyeNo, alicilar, belgeFormati, Nothing)
        End Sub
        
        Public Overloads Sub irsaliyeMailGonderAsync(ByVal vknTckn As String, ByVal inOut As String, ByVal UUID As String, ByVal irsaliyeNo As String, ByVal alicilar As String, ByVal belgeFormati As String, ByVal userState As Object)
            ' Lazy one-time creation of the callback shared by all asynchronous irsaliyeMailGonder
            ' calls on this instance.
            If (Me.irsaliyeMailGonderOperationCompleted Is Nothing) Then
                Me.irsaliyeMailGonderOperationCompleted = AddressOf Me.OnirsaliyeMailGonderOperationCompleted
            End If
            ' Positional order vergi-style id, inOut, UUID, irsaliyeNo, alicilar, belgeFormati
            ' must match irsaliyeMailGonder exactly.
            Me.InvokeAsync("irsaliyeMailGonder", New Object() {vknTckn, inOut, UUID, irsaliyeNo, alicilar, belgeFormati}, Me.irsaliyeMailGonderOperationCompleted, userState)
        End Sub
        
        Private Sub OnirsaliyeMailGonderOperationCompleted(ByVal arg As Object)
            ' Checked when the response arrives; with no handler attached, a failed
            ' irsaliyeMailGonder call goes unreported.
            If (Not (Me.irsaliyeMailGonderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No payload to pass on, so only status and user state reach the handler.
                RaiseEvent irsaliyeMailGonderCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five-string operation with no return value; pusulaTarihi is sent as text, so the client
        ''' does not enforce a date format.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub yolcuBeraberFaturaIptalEt(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ettn As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal seriSiraNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal pusulaTarihi As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeOid As String)
            ' Values go out in the order vergiTcKimlikNo, ettn, seriSiraNo, pusulaTarihi,
            ' belgeOid; the service sees them only by the element names derived from that order.
            Me.Invoke("yolcuBeraberFaturaIptalEt", New Object() {vergiTcKimlikNo, ettn, seriSiraNo, pusulaTarihi, belgeOid})
        End Sub
        
        Public Overloads Sub yolcuBeraberFaturaIptalEtAsync(ByVal vergiTcKimlikNo As String, ByVal ettn As String, ByVal seriSiraNo As String, ByVal pusulaTarihi As String, ByVal belgeOid As String)
            ' Passes Nothing as userState.
            Me.yolcuBeraberFaturaIptalEtAsync(vergiTcKimlikNo, ettn, seriSiraNo, pusulaTarihi, belgeOid, Nothing)
        End Sub
        
        Public Overloads Sub yolcuBeraberFaturaIptalEtAsync(ByVal vergiTcKimlikNo As String, ByVal ettn As String, ByVal seriSiraNo As String, ByVal pusulaTarihi As String, ByVal belgeOid As String, ByVal userState As Object)
            ' The cached delegate avoids allocating a new callback for every cancellation request
            ' started on this proxy.
            If (Me.yolcuBeraberFaturaIptalEtOperationCompleted Is Nothing) Then
                Me.yolcuBeraberFaturaIptalEtOperationCompleted = AddressOf Me.OnyolcuBeraberFaturaIptalEtOperationCompleted
            End If
            ' userState is the only link between this request and its completed event, so
            ' concurrent callers should pass distinct objects.
            Me.InvokeAsync("yolcuBeraberFaturaIptalEt", New Object() {vergiTcKimlikNo, ettn, seriSiraNo, pusulaTarihi, belgeOid}, Me.yolcuBeraberFaturaIptalEtOperationCompleted, userState)
        End Sub
        
        Private Sub OnyolcuBeraberFaturaIptalEtOperationCompleted(ByVal arg As Object)
            ' An unsubscribed event means the result of the cancellation, including a fault, is
            ' lost.
            If (Not (Me.yolcuBeraberFaturaIptalEtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Status-only event args, because yolcuBeraberFaturaIptalEt returns nothing.
                RaiseEvent yolcuBeraberFaturaIptalEtCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ettn is an array. XmlElementAttribute("ettn") writes each item as its own repeated ettn
        ''' element directly inside the wrapper, with no enclosing array element. For example,
        ''' {"a","b"} goes out as two sibling ettn elements, and an empty array sends none.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub belgelerAlindiEntegrasyonSiparisNoGuncelle(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute("ettn", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ettn() As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal entegrasyonHedefi As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal guncellenmisSiparisNumarasi As String)
            ' The array is a single item in the argument list, in second position, matching its
            ' parameter slot rather than being spread into several arguments.
            Me.Invoke("belgelerAlindiEntegrasyonSiparisNoGuncelle", New Object() {vergiTcKimlikNo, ettn, belgeTuru, entegrasyonHedefi, guncellenmisSiparisNumarasi})
        End Sub
        
        Public Overloads Sub belgelerAlindiEntegrasyonSiparisNoGuncelleAsync(ByVal vergiTcKimlikNo As String, ByVal ettn() As String, ByVal belgeTuru As String, ByVal entegrasyonHedefi As String, ByVal guncellenmisSiparisNumarasi As String)
            ' The same ettn array reference is forwarded together with a Nothing userState.
            Me.belgelerAlindiEntegrasyonSiparisNoGuncelleAsync(vergiTcKimlikNo, ettn, belgeTuru, entegrasyonHedefi, guncellenmisSiparisNumarasi, Nothing)
        End Sub
        
        Public Overloads Sub belgelerAlindiEntegrasyonSiparisNoGuncelleAsync(ByVal vergiTcKimlikNo As String, ByVal ettn() As String, ByVal belgeTuru As String, ByVal entegrasyonHedefi As String, ByVal guncellenmisSiparisNumarasi As String, ByVal userState As Object)
            ' The callback field is initialized once and then reused for every batch update
            ' started on this instance.
            If (Me.belgelerAlindiEntegrasyonSiparisNoGuncelleOperationCompleted Is Nothing) Then
                Me.belgelerAlindiEntegrasyonSiparisNoGuncelleOperationCompleted = AddressOf Me.OnbelgelerAlindiEntegrasyonSiparisNoGuncelleOperationCompleted
            End If
            ' One request carries the whole ettn batch. A server fault therefore reports on the
            ' batch as a whole through the event's Error, not per item.
            Me.InvokeAsync("belgelerAlindiEntegrasyonSiparisNoGuncelle", New Object() {vergiTcKimlikNo, ettn, belgeTuru, entegrasyonHedefi, guncellenmisSiparisNumarasi}, Me.belgelerAlindiEntegrasyonSiparisNoGuncelleOperationCompleted, userState)
        End Sub
        
        Private Sub OnbelgelerAlindiEntegrasyonSiparisNoGuncelleOperationCompleted(ByVal arg As Object)
            ' No subscriber means the batch outcome is not reported anywhere.
            If (Not (Me.belgelerAlindiEntegrasyonSiparisNoGuncelleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Status-only completion, since the operation has no return value.
                RaiseEvent belgelerAlindiEntegrasyonSiparisNoGuncelleCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns raw bytes: the return element is read as base64Binary and decoded into a Byte
        ''' array. IsNullable allows a nil return element, which arrives as Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gelenStandartRapolariAl(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal gonderenVknTckn As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal aliciVknTckn As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal baslangicTarihi As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal bitisTarihi As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal gonderimBaslangicTarihi As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal gonderimBitisTarihi As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> Byte()
            ' The six values go out in declaration order. The two date ranges, baslangicTarihi to
            ' bitisTarihi and gonderimBaslangicTarihi to gonderimBitisTarihi, are independent
            ' parameters, and any check that a start precedes its end is left to the service.
            Dim results() As Object = Me.Invoke("gelenStandartRapolariAl", New Object() {gonderenVknTckn, aliciVknTckn, baslangicTarihi, bitisTarihi, gonderimBaslangicTarihi, gonderimBitisTarihi})
            ' Because the return can be Nothing, callers must test for it before reading Length or
            ' writing the bytes out.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub gelenStandartRapolariAlAsync(ByVal gonderenVknTckn As String, ByVal aliciVknTckn As String, ByVal baslangicTarihi As String, ByVal bitisTarihi As String, ByVal gonderimBaslangicTarihi As String, ByVal gonderimBitisTarihi As String)
            ' Passes Nothing as userState.
            Me.gelenStandartRapolariAlAsync(gonderenVknTckn, aliciVknTckn, baslangicTarihi, bitisTarihi, gonderimBaslangicTarihi, gonderimBitisTarihi, Nothing)
        End Sub
        
        Public Overloads Sub gelenStandartRapolariAlAsync(ByVal gonderenVknTckn As String, ByVal aliciVknTckn As String, ByVal baslangicTarihi As String, ByVal bitisTarihi As String, ByVal gonderimBaslangicTarihi As String, ByVal gonderimBitisTarihi As String, ByVal userState As Object)
            ' Lazily creates the callback for this report operation, once per proxy instance.
            If (Me.gelenStandartRapolariAlOperationCompleted Is Nothing) Then
                Me.gelenStandartRapolariAlOperationCompleted = AddressOf Me.OngelenStandartRapolariAlOperationCompleted
            End If
            ' A report can be large, and the whole base64 response is read before the completed
            ' event fires, so memory use scales with the report size.
            Me.InvokeAsync("gelenStandartRapolariAl", New Object() {gonderenVknTckn, aliciVknTckn, baslangicTarihi, bitisTarihi, gonderimBaslangicTarihi, gonderimBitisTarihi}, Me.gelenStandartRapolariAlOperationCompleted, userState)
        End Sub
        
        Private Sub OngelenStandartRapolariAlOperationCompleted(ByVal arg As Object)
            ' A late-attached handler still receives the bytes, provided it is attached before the
            ' response arrives.
            If (Not (Me.gelenStandartRapolariAlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is forwarded so the event-args type can expose the decoded Byte array.
                RaiseEvent gelenStandartRapolariAlCompleted(Me, New gelenStandartRapolariAlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four-parameter variant of the report download: one range of gelis dates, again returned
        ''' as nullable base64 bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gelenTamamlananRapolariAl(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal gonderenVknTckn As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal aliciVknTckn As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal gelisBasTarihi As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal gelisBitTarihi As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> Byte()
            ' Argument order is gonderenVknTckn, aliciVknTckn, gelisBasTarihi, gelisBitTarihi,
            ' matching the parameter list above.
            Dim results() As Object = Me.Invoke("gelenTamamlananRapolariAl", New Object() {gonderenVknTckn, aliciVknTckn, gelisBasTarihi, gelisBitTarihi})
            ' A nil return element yields Nothing rather than an empty array, so Nothing and
            ' zero-length results must both be handled.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub gelenTamamlananRapolariAlAsync(ByVal gonderenVknTckn As String, ByVal aliciVknTckn As String, ByVal gelisBasTarihi As String, ByVal gelisBitTarihi As String)
            ' Passes Nothing as userState.
            Me.gelenTamamlananRapolariAlAsync(gonderenVknTckn, aliciVknTckn, gelisBasTarihi, gelisBitTarihi, Nothing)
        End Sub
        
        Public Overloads Sub gelenTamamlananRapolariAlAsync(ByVal gonderenVknTckn As String, ByVal aliciVknTckn As String, ByVal gelisBasTarihi As String, ByVal gelisBitTarihi As String, ByVal userState As Object)
            ' The callback is created on the first asynchronous call and shared afterwards.
            If (Me.gelenTamamlananRapolariAlOperationCompleted Is Nothing) Then
                Me.gelenTamamlananRapolariAlOperationCompleted = AddressOf Me.OngelenTamamlananRapolariAlOperationCompleted
            End If
            ' Positional arguments must stay in step with gelenTamamlananRapolariAl's parameters.
            Me.InvokeAsync("gelenTamamlananRapolariAl", New Object() {gonderenVknTckn, aliciVknTckn, gelisBasTarihi, gelisBitTarihi}, Me.gelenTamamlananRapolariAlOperationCompleted, userState)
        End Sub
        
        Private Sub OngelenTamamlananRapolariAlOperationCompleted(ByVal arg As Object)
            ' A fault for this download is dropped if no handler is attached when it completes.
            If (Not (Me.gelenTamamlananRapolariAlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the full Results array to the operation-specific event args.
                RaiseEvent gelenTamamlananRapolariAlCompleted(Me, New gelenTamamlananRapolariAlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' urunList is an array written as repeated urunList elements, one per item, with no
        ''' wrapper element. The response element is deserialized into a single wsKullaniciBilgileri
        ''' object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function wsKullanicisiKaydet(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute("urunList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal urunList() As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal erpKodu As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> wsKullaniciBilgileri
            ' The three arguments are vergiTcKimlikNo, the urunList array as one item, and
            ' erpKodu.
            Dim results() As Object = Me.Invoke("wsKullanicisiKaydet", New Object() {vergiTcKimlikNo, urunList, erpKodu})
            ' CType narrows the first result to wsKullaniciBilgileri; a response without a return
            ' element would give Nothing here.
            Return CType(results(0),wsKullaniciBilgileri)
        End Function
        
        Public Overloads Sub wsKullanicisiKaydetAsync(ByVal vergiTcKimlikNo As String, ByVal urunList() As String, ByVal erpKodu As String)
            ' Passes Nothing as userState.
            Me.wsKullanicisiKaydetAsync(vergiTcKimlikNo, urunList, erpKodu, Nothing)
        End Sub
        
        Public Overloads Sub wsKullanicisiKaydetAsync(ByVal vergiTcKimlikNo As String, ByVal urunList() As String, ByVal erpKodu As String, ByVal userState As Object)
            ' Lazy one-time setup of the completion callback for wsKullanicisiKaydet.
            If (Me.wsKullanicisiKaydetOperationCompleted Is Nothing) Then
                Me.wsKullanicisiKaydetOperationCompleted = AddressOf Me.OnwsKullanicisiKaydetOperationCompleted
            End If
            ' The array reference is handed to the base class as it is, so changing urunList
            ' before serialization happens could affect what is sent.
            Me.InvokeAsync("wsKullanicisiKaydet", New Object() {vergiTcKimlikNo, urunList, erpKodu}, Me.wsKullanicisiKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsKullanicisiKaydetOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the wsKullaniciBilgileri result is discarded.
            If (Not (Me.wsKullanicisiKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses its own event-args type so handlers can read the deserialized
                ' wsKullaniciBilgileri from Results.
                RaiseEvent wsKullanicisiKaydetCompleted(Me, New wsKullanicisiKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two strings and returns a nullable base64-decoded Byte array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function urunSablonlariniAl(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal urun As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> Byte()
            ' Only vergiTcKimlikNo and urun are sent, in that order.
            Dim results() As Object = Me.Invoke("urunSablonlariniAl", New Object() {vergiTcKimlikNo, urun})
            ' The result may be Nothing when the service returns a nil element.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub urunSablonlariniAlAsync(ByVal vergiTcKimlikNo As String, ByVal urun As String)
            ' Passes Nothing as userState.
            Me.urunSablonlariniAlAsync(vergiTcKimlikNo, urun, Nothing)
        End Sub
        
        Public Overloads Sub urunSablonlariniAlAsync(ByVal vergiTcKimlikNo As String, ByVal urun As String, ByVal userState As Object)
            ' The cached callback is reused by every later asynchronous call on this instance.
            If (Me.urunSablonlariniAlOperationCompleted Is Nothing) Then
                Me.urunSablonlariniAlOperationCompleted = AddressOf Me.OnurunSablonlariniAlOperationCompleted
            End If
            ' The byte payload reaches the handler only through the completed event's Results.
            Me.InvokeAsync("urunSablonlariniAl", New Object() {vergiTcKimlikNo, urun}, Me.urunSablonlariniAlOperationCompleted, userState)
        End Sub
        
        Private Sub OnurunSablonlariniAlOperationCompleted(ByVal arg As Object)
            ' The template bytes are lost if nothing is subscribed when the call completes.
            If (Not (Me.urunSablonlariniAlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the decoded Byte array into the operation's event args.
                RaiseEvent urunSablonlariniAlCompleted(Me, New urunSablonlariniAlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a Boolean read from the return element; uuid and gelenGiden are sent unchanged
        ''' as unqualified elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaKepIleIadeEdildi(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal uuid As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal gelenGiden As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            Dim results() As Object = Me.Invoke("faturaKepIleIadeEdildi", New Object() {uuid, gelenGiden})
            ' CType on a Nothing result gives False in Visual Basic rather than throwing, so a
            ' missing value cannot be told apart from a genuine False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub faturaKepIleIadeEdildiAsync(ByVal uuid As String, ByVal gelenGiden As String)
            ' Passes Nothing as userState.
            Me.faturaKepIleIadeEdildiAsync(uuid, gelenGiden, Nothing)
        End Sub
        
        Public Overloads Sub faturaKepIleIadeEdildiAsync(ByVal uuid As String, ByVal gelenGiden As String, ByVal userState As Object)
            ' Creates the faturaKepIleIadeEdildi callback on first use and keeps it for later
            ' calls.
            If (Me.faturaKepIleIadeEdildiOperationCompleted Is Nothing) Then
                Me.faturaKepIleIadeEdildiOperationCompleted = AddressOf Me.OnfaturaKepIleIadeEdildiOperationCompleted
            End If
            ' The Boolean answer is not returned here; it is delivered later to the callback held
            ' in faturaKepIleIadeEdildiOperationCompleted.
            Me.InvokeAsync("faturaKepIleIadeEdildi", New Object() {uuid, gelenGiden}, Me.faturaKepIleIadeEdildiOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
