' Exposes a set of remote SOAP operations as methods on a web-service client class. Each method
' passes its arguments by operation name to the inherited Invoke or InvokeAsync. Most operations
' come in three parts: a blocking method that casts the first element of the reply array to the
' declared type, a pair of Async overloads where the shorter one supplies a Nothing user state,
' and a private completion handler that turns the framework's InvokeCompletedEventArgs into the
' operation's own completed event. Each async operation keeps one callback delegate in a field,
' created on the first call and reused after that. Async outcomes reach callers only through these
' events, so a handler must be attached before the call completes.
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
        ''' Completion callback for the eIrsaliyeKullanicisi async call. The framework hands over
        ''' the completion data typed as Object, so it is cast back to InvokeCompletedEventArgs
        ''' before any field is read.
        ''' </summary>
        Private Sub OneIrsaliyeKullanicisiOperationCompleted(ByVal arg As Object)
            ' eIrsaliyeKullanicisiCompletedEvent is the hidden delegate field VB creates for the
            ' event. Testing it for Nothing avoids building event args when nobody listens. In
            ' that case the outcome, including any error, is dropped without notice.
            If (Not (Me.eIrsaliyeKullanicisiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged. The
                ' listener therefore receives the same UserState object the async call was given,
                ' which is how it matches a reply to one of several concurrent requests.
                RaiseEvent eIrsaliyeKullanicisiCompleted(Me, New eIrsaliyeKullanicisiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function eIrsaliyeKayitliKullaniciListele(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal kayitZamani As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> eIrsaliyeKullanici()
            ' Invoke finds this method's SOAP metadata by the name string, so the string must stay
            ' identical to the method's own name or the call fails at run time. Arguments go out
            ' in array order as unqualified children of a wrapper element named after the
            ' operation. Faults and transport errors are thrown here, not returned.
            Dim results() As Object = Me.Invoke("eIrsaliyeKayitliKullaniciListele", New Object() {kayitZamani})
            ' The reply's repeated "return" elements are collected into results(0) as one array.
            ' For example, three returned records give an array of length three. CType only
            ' reinterprets the reference, so a mismatch between the reply schema and
            ' eIrsaliyeKullanici() shows up as a cast or deserialization exception.
            Return CType(results(0),eIrsaliyeKullanici())
        End Function
        
        '''<remarks/>
        Public Overloads Sub eIrsaliyeKayitliKullaniciListeleAsync(ByVal kayitZamani As String)
            ' With Nothing as the user state, the completed event carries no tag. Callers that
            ' start several of these at once cannot tell the replies apart and should use the
            ' overload below instead.
            Me.eIrsaliyeKayitliKullaniciListeleAsync(kayitZamani, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub eIrsaliyeKayitliKullaniciListeleAsync(ByVal kayitZamani As String, ByVal userState As Object)
            ' The callback delegate is built once and stored in the field, so repeated async calls
            ' reuse one delegate instead of allocating a new one each time.
            If (Me.eIrsaliyeKayitliKullaniciListeleOperationCompleted Is Nothing) Then
                Me.eIrsaliyeKayitliKullaniciListeleOperationCompleted = AddressOf Me.OneIrsaliyeKayitliKullaniciListeleOperationCompleted
            End If
            ' InvokeAsync returns at once. The reply is delivered later to the stored callback
            ' through the synchronization context captured at call time, so in a UI app the
            ' completed event fires on the calling thread. The userState travels with the request
            ' and returns in the event args.
            Me.InvokeAsync("eIrsaliyeKayitliKullaniciListele", New Object() {kayitZamani}, Me.eIrsaliyeKayitliKullaniciListeleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Private bridge from the framework callback to the public
        ''' eIrsaliyeKayitliKullaniciListeleCompleted event. It has the same shape as the handler
        ''' above.
        ''' </summary>
        Private Sub OneIrsaliyeKayitliKullaniciListeleOperationCompleted(ByVal arg As Object)
            ' Skips all work when no listener is attached, so a failed call with no subscriber
            ' goes unreported.
            If (Not (Me.eIrsaliyeKayitliKullaniciListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap invokeArgs.Results, so the listener reads the
                ' eIrsaliyeKullanici array from the same first slot the blocking method uses.
                RaiseEvent eIrsaliyeKayitliKullaniciListeleCompleted(Me, New eIrsaliyeKayitliKullaniciListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gelenBelgeXmlleriniAlExt(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal parametreler As gelenBelgeParametreleri) As <System.Xml.Serialization.XmlElementAttribute("return", DataType:="base64Binary", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)> Byte()
            ' parametreler is serialized as one structured element whose members become its child
            ' elements. It is the only argument, so the object array has exactly one slot.
            Dim results() As Object = Me.Invoke("gelenBelgeXmlleriniAlExt", New Object() {parametreler})
            ' The return is declared base64Binary and nullable. The reply text is decoded into
            ' bytes, and an xsi:nil reply comes back as Nothing, so callers must check for Nothing
            ' before reading the length. Worked example: every 4 base64 characters decode to 3
            ' bytes, so a 16-character payload without padding yields a 12-byte array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub gelenBelgeXmlleriniAlExtAsync(ByVal parametreler As gelenBelgeParametreleri)
            ' Convenience overload: it forwards with a Nothing user state, so the completed event
            ' cannot distinguish overlapping calls.
            Me.gelenBelgeXmlleriniAlExtAsync(parametreler, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub gelenBelgeXmlleriniAlExtAsync(ByVal parametreler As gelenBelgeParametreleri, ByVal userState As Object)
            ' The delegate is created only on the first async call and kept for reuse by later
            ' calls on this client instance.
            If (Me.gelenBelgeXmlleriniAlExtOperationCompleted Is Nothing) Then
                Me.gelenBelgeXmlleriniAlExtOperationCompleted = AddressOf Me.OngelenBelgeXmlleriniAlExtOperationCompleted
            End If
            ' The single-element argument array must match the blocking method's order exactly,
            ' because both paths serialize against the same operation metadata looked up by this
            ' name.
            Me.InvokeAsync("gelenBelgeXmlleriniAlExt", New Object() {parametreler}, Me.gelenBelgeXmlleriniAlExtOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback that turns the framework's untyped argument into the operation's
        ''' typed event.
        ''' </summary>
        Private Sub OngelenBelgeXmlleriniAlExtOperationCompleted(ByVal arg As Object)
            ' Without a subscriber nothing is raised, and any error from the call is silently
            ' discarded.
            If (Not (Me.gelenBelgeXmlleriniAlExtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results still holds the decoded byte array, which may be Nothing when the
                ' service returns nil.
                RaiseEvent gelenBelgeXmlleriniAlExtCompleted(Me, New gelenBelgeXmlleriniAlExtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gelenBelgeleriIndirExt(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal parametreler As gelenBelgeParametreleri) As <System.Xml.Serialization.XmlElementAttribute("return", DataType:="base64Binary", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)> Byte()
            ' Same request shape as gelenBelgeXmlleriniAlExt, using the same
            ' gelenBelgeParametreleri type. Only the operation name sent to the service differs.
            Dim results() As Object = Me.Invoke("gelenBelgeleriIndirExt", New Object() {parametreler})
            ' As with the other byte-returning calls, a nil return element arrives as Nothing
            ' rather than as an empty array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub gelenBelgeleriIndirExtAsync(ByVal parametreler As gelenBelgeParametreleri)
            ' Delegates to the two-argument overload with no user state.
            Me.gelenBelgeleriIndirExtAsync(parametreler, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub gelenBelgeleriIndirExtAsync(ByVal parametreler As gelenBelgeParametreleri, ByVal userState As Object)
            ' One delegate per operation: this field is separate from the other operations'
            ' callback fields, so each async method lazily fills only its own.
            If (Me.gelenBelgeleriIndirExtOperationCompleted Is Nothing) Then
                Me.gelenBelgeleriIndirExtOperationCompleted = AddressOf Me.OngelenBelgeleriIndirExtOperationCompleted
            End If
            ' The call returns at once. Errors such as faults or network failures are not thrown
            ' here but appear later in the completed event's Error property.
            Me.InvokeAsync("gelenBelgeleriIndirExt", New Object() {parametreler}, Me.gelenBelgeleriIndirExtOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes the framework's completion notice to gelenBelgeleriIndirExtCompleted.
        ''' </summary>
        Private Sub OngelenBelgeleriIndirExtOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field so that args are built only for a live subscriber.
            If (Not (Me.gelenBelgeleriIndirExtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and Error are carried through so the listener can tell a cancelled or
                ' failed download from a successful one before touching the result.
                RaiseEvent gelenBelgeleriIndirExtCompleted(Me, New gelenBelgeleriIndirExtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gidenBelgeleriIndirPortal(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal parametreler As gidenBelgeleriIndirPortalParametreleri) As <System.Xml.Serialization.XmlElementAttribute("return", DataType:="base64Binary", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)> Byte()
            ' The argument type here is gidenBelgeleriIndirPortalParametreleri, not the
            ' gelenBelgeParametreleri used by the two operations above. Passing the wrong
            ' structure is caught at compile time by the parameter type.
            Dim results() As Object = Me.Invoke("gidenBelgeleriIndirPortal", New Object() {parametreler})
            ' Nullable base64 result: the bytes are returned as decoded, and a nil reply yields
            ' Nothing.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub gidenBelgeleriIndirPortalAsync(ByVal parametreler As gidenBelgeleriIndirPortalParametreleri)
            ' Forwards with a Nothing user state.
            Me.gidenBelgeleriIndirPortalAsync(parametreler, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub gidenBelgeleriIndirPortalAsync(ByVal parametreler As gidenBelgeleriIndirPortalParametreleri, ByVal userState As Object)
            ' Builds the completion delegate on first use only.
            If (Me.gidenBelgeleriIndirPortalOperationCompleted Is Nothing) Then
                Me.gidenBelgeleriIndirPortalOperationCompleted = AddressOf Me.OngidenBelgeleriIndirPortalOperationCompleted
            End If
            ' The userState given here is what the completed event hands back, letting callers
            ' correlate overlapping downloads.
            Me.InvokeAsync("gidenBelgeleriIndirPortal", New Object() {parametreler}, Me.gidenBelgeleriIndirPortalOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the async completion into the typed gidenBelgeleriIndirPortalCompleted event.
        ''' </summary>
        Private Sub OngidenBelgeleriIndirPortalOperationCompleted(ByVal arg As Object)
            ' No listener means no event and no error report.
            If (Not (Me.gidenBelgeleriIndirPortalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args expose the downloaded bytes taken from Results.
                RaiseEvent gidenBelgeleriIndirPortalCompleted(Me, New gidenBelgeleriIndirPortalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function efaturaKullaniciListesi(<System.Xml.Serialization.XmlElementAttribute("vergiTcKimlikNoListesi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNoListesi() As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> mukellefEFaturaKayit()
            ' vergiTcKimlikNoListesi is an XmlElement array, so each string is written as its own
            ' repeated sibling element with no wrapper. For example, two numbers produce two such
            ' elements. Both an empty array and Nothing produce none, so the service sees those
            ' two cases the same way.
            Dim results() As Object = Me.Invoke("efaturaKullaniciListesi", New Object() {vergiTcKimlikNoListesi})
            ' Each returned "return" element becomes one mukellefEFaturaKayit in the array, in
            ' reply order.
            Return CType(results(0),mukellefEFaturaKayit())
        End Function
        
        '''<remarks/>
        Public Overloads Sub efaturaKullaniciListesiAsync(ByVal vergiTcKimlikNoListesi() As String)
            ' Shorter overload; it supplies Nothing as the user state.
            Me.efaturaKullaniciListesiAsync(vergiTcKimlikNoListesi, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub efaturaKullaniciListesiAsync(ByVal vergiTcKimlikNoListesi() As String, ByVal userState As Object)
            ' Lazy one-time creation of the callback delegate for this operation.
            If (Me.efaturaKullaniciListesiOperationCompleted Is Nothing) Then
                Me.efaturaKullaniciListesiOperationCompleted = AddressOf Me.OnefaturaKullaniciListesiOperationCompleted
            End If
            ' The string array is wrapped in a one-slot object array. Without that wrapper it
            ' would be taken as the parameter list itself and its strings would be sent as
            ' separate arguments.
            Me.InvokeAsync("efaturaKullaniciListesi", New Object() {vergiTcKimlikNoListesi}, Me.efaturaKullaniciListesiOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for efaturaKullaniciListesiAsync.
        ''' </summary>
        Private Sub OnefaturaKullaniciListesiOperationCompleted(ByVal arg As Object)
            ' Builds args only when a handler is attached.
            If (Not (Me.efaturaKullaniciListesiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results through, so the listener reads the same record array the blocking
                ' method returns.
                RaiseEvent efaturaKullaniciListesiCompleted(Me, New efaturaKullaniciListesiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub belgelerAlindi(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute("ettn", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ettn() As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String)
            ' The operation returns no value, so the results of Invoke are discarded. The call
            ' still blocks until the response arrives and throws if the service replies with a
            ' fault. The three arguments are sent in this exact order, with ettn expanded into
            ' repeated sibling elements.
            Me.Invoke("belgelerAlindi", New Object() {vergiTcKimlikNo, ettn, belgeTuru})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub belgelerAlindiAsync(ByVal vergiTcKimlikNo As String, ByVal ettn() As String, ByVal belgeTuru As String)
            ' Forwards with no user state.
            Me.belgelerAlindiAsync(vergiTcKimlikNo, ettn, belgeTuru, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub belgelerAlindiAsync(ByVal vergiTcKimlikNo As String, ByVal ettn() As String, ByVal belgeTuru As String, ByVal userState As Object)
            ' Creates the completion delegate on the first async call and reuses it afterwards.
            If (Me.belgelerAlindiOperationCompleted Is Nothing) Then
                Me.belgelerAlindiOperationCompleted = AddressOf Me.OnbelgelerAlindiOperationCompleted
            End If
            ' The argument order matches the blocking method. Changing either array alone would
            ' send values under the wrong element names.
            Me.InvokeAsync("belgelerAlindi", New Object() {vergiTcKimlikNo, ettn, belgeTuru}, Me.belgelerAlindiOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the operation that has no return value.
        ''' </summary>
        Private Sub OnbelgelerAlindiOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.belgelerAlindiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns nothing, so the plain AsyncCompletedEventArgs is used,
                ' carrying only the error, cancellation flag and user state, with no Results
                ' array.
                RaiseEvent belgelerAlindiCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function belgeleriTekrarGonder(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute("ettn", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ettn() As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal alanEtiket As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal gonderenEtiket As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' Five arguments in declaration order, with ettn written as repeated elements.
            ' alanEtiket and gonderenEtiket are plain strings passed through as given.
            Dim results() As Object = Me.Invoke("belgeleriTekrarGonder", New Object() {vergiTcKimlikNo, ettn, belgeTuru, alanEtiket, gonderenEtiket})
            ' results(0) holds a boxed Boolean read from the "return" element, and CType unboxes
            ' it for the caller.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub belgeleriTekrarGonderAsync(ByVal vergiTcKimlikNo As String, ByVal ettn() As String, ByVal belgeTuru As String, ByVal alanEtiket As String, ByVal gonderenEtiket As String)
            ' Appends a Nothing user state and forwards all five arguments.
            Me.belgeleriTekrarGonderAsync(vergiTcKimlikNo, ettn, belgeTuru, alanEtiket, gonderenEtiket, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub belgeleriTekrarGonderAsync(ByVal vergiTcKimlikNo As String, ByVal ettn() As String, ByVal belgeTuru As String, ByVal alanEtiket As String, ByVal gonderenEtiket As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate for belgeleriTekrarGonder.
            If (Me.belgeleriTekrarGonderOperationCompleted Is Nothing) Then
                Me.belgeleriTekrarGonderOperationCompleted = AddressOf Me.OnbelgeleriTekrarGonderOperationCompleted
            End If
            ' Order here must match the blocking method so that both paths fill the same elements.
            Me.InvokeAsync("belgeleriTekrarGonder", New Object() {vergiTcKimlikNo, ettn, belgeTuru, alanEtiket, gonderenEtiket}, Me.belgeleriTekrarGonderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the framework callback to belgeleriTekrarGonderCompleted.
        ''' </summary>
        Private Sub OnbelgeleriTekrarGonderOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached.
            If (Not (Me.belgeleriTekrarGonderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome stays inside Results for the typed args to expose.
                RaiseEvent belgeleriTekrarGonderCompleted(Me, New belgeleriTekrarGonderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function belgeleriTekrarGonderBelgeOid(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute("belgeOid", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeOid() As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal alanEtiket As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal gonderenEtiket As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' Same layout as belgeleriTekrarGonder, except that the second argument is written as
            ' repeated belgeOid elements instead of ettn ones. The service tells the two apart by
            ' operation name and element name only.
            Dim results() As Object = Me.Invoke("belgeleriTekrarGonderBelgeOid", New Object() {vergiTcKimlikNo, belgeOid, belgeTuru, alanEtiket, gonderenEtiket})
            ' Unboxes the Boolean reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub belgeleriTekrarGonderBelgeOidAsync(ByVal vergiTcKimlikNo As String, ByVal belgeOid() As String, ByVal belgeTuru As String, ByVal alanEtiket As String, ByVal gonderenEtiket As String)
            ' Forwards with a Nothing user state.
            Me.belgeleriTekrarGonderBelgeOidAsync(vergiTcKimlikNo, belgeOid, belgeTuru, alanEtiket, gonderenEtiket, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub belgeleriTekrarGonderBelgeOidAsync(ByVal vergiTcKimlikNo As String, ByVal belgeOid() As String, ByVal belgeTuru As String, ByVal alanEtiket As String, ByVal gonderenEtiket As String, ByVal userState As Object)
            ' Builds this operation's delegate once per client instance.
            If (Me.belgeleriTekrarGonderBelgeOidOperationCompleted Is Nothing) Then
                Me.belgeleriTekrarGonderBelgeOidOperationCompleted = AddressOf Me.OnbelgeleriTekrarGonderBelgeOidOperationCompleted
            End If
            ' The five-slot array mirrors the blocking call's order.
            Me.InvokeAsync("belgeleriTekrarGonderBelgeOid", New Object() {vergiTcKimlikNo, belgeOid, belgeTuru, alanEtiket, gonderenEtiket}, Me.belgeleriTekrarGonderBelgeOidOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for belgeleriTekrarGonderBelgeOidAsync.
        ''' </summary>
        Private Sub OnbelgeleriTekrarGonderBelgeOidOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event is raised.
            If (Not (Me.belgeleriTekrarGonderBelgeOidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the Boolean result and status for the listener.
                RaiseEvent belgeleriTekrarGonderBelgeOidCompleted(Me, New belgeleriTekrarGonderBelgeOidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function belgeleriTekrarGonderYerelBelgeNo(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute("yerelBelgeNo", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal yerelBelgeNo() As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal alanEtiket As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal gonderenEtiket As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' The third variant of the Boolean-returning operation: the identifier list goes out
            ' as repeated yerelBelgeNo elements, and the other four arguments keep the same
            ' positions as in the two variants above.
            Dim results() As Object = Me.Invoke("belgeleriTekrarGonderYerelBelgeNo", New Object() {vergiTcKimlikNo, yerelBelgeNo, belgeTuru, alanEtiket, gonderenEtiket})
            ' Unboxes the Boolean from the first reply slot.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub belgeleriTekrarGonderYerelBelgeNoAsync(ByVal vergiTcKimlikNo As String, ByVal yerelBelgeNo() As String, ByVal belgeTuru As String, ByVal alanEtiket As String, ByVal gonderenEtiket As String)
            ' Supplies Nothing as the user state.
            Me.belgeleriTekrarGonderYerelBelgeNoAsync(vergiTcKimlikNo, yerelBelgeNo, belgeTuru, alanEtiket, gonderenEtiket, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub belgeleriTekrarGonderYerelBelgeNoAsync(ByVal vergiTcKimlikNo As String, ByVal yerelBelgeNo() As String, ByVal belgeTuru As String, ByVal alanEtiket As String, ByVal gonderenEtiket As String, ByVal userState As Object)
            ' Lazy one-time delegate creation.
            If (Me.belgeleriTekrarGonderYerelBelgeNoOperationCompleted Is Nothing) Then
                Me.belgeleriTekrarGonderYerelBelgeNoOperationCompleted = AddressOf Me.OnbelgeleriTekrarGonderYerelBelgeNoOperationCompleted
            End If
            ' Same argument order as the blocking method.
            Me.InvokeAsync("belgeleriTekrarGonderYerelBelgeNo", New Object() {vergiTcKimlikNo, yerelBelgeNo, belgeTuru, alanEtiket, gonderenEtiket}, Me.belgeleriTekrarGonderYerelBelgeNoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the async completion into belgeleriTekrarGonderYerelBelgeNoCompleted.
        ''' </summary>
        Private Sub OnbelgeleriTekrarGonderYerelBelgeNoOperationCompleted(ByVal arg As Object)
            ' Raised only when a handler exists.
            If (Not (Me.belgeleriTekrarGonderYerelBelgeNoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the Boolean result through the typed args.
                RaiseEvent belgeleriTekrarGonderYerelBelgeNoCompleted(Me, New belgeleriTekrarGonderYerelBelgeNoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gidenBelgeleriIndirEttn(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute("belgeEttnListesi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeEttnListesi() As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeFormati As String) As <System.Xml.Serialization.XmlElementAttribute("return", DataType:="base64Binary", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)> Byte()
            ' Four arguments in order: vergiTcKimlikNo, the repeated belgeEttnListesi elements,
            ' belgeTuru, then belgeFormati. Swapping the two trailing strings would still compile,
            ' because both are String, but would send each value under the wrong element.
            Dim results() As Object = Me.Invoke("gidenBelgeleriIndirEttn", New Object() {vergiTcKimlikNo, belgeEttnListesi, belgeTuru, belgeFormati})
            ' Nullable base64 result: decoded bytes, or Nothing for a nil reply.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub gidenBelgeleriIndirEttnAsync(ByVal vergiTcKimlikNo As String, ByVal belgeEttnListesi() As String, ByVal belgeTuru As String, ByVal belgeFormati As String)
            ' Forwards with no user state.
            Me.gidenBelgeleriIndirEttnAsync(vergiTcKimlikNo, belgeEttnListesi, belgeTuru, belgeFormati, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub gidenBelgeleriIndirEttnAsync(ByVal vergiTcKimlikNo As String, ByVal belgeEttnListesi() As String, ByVal belgeTuru As String, ByVal belgeFormati As String, ByVal userState As Object)
            ' Builds the completion delegate on the first async call.
            If (Me.gidenBelgeleriIndirEttnOperationCompleted Is Nothing) Then
                Me.gidenBelgeleriIndirEttnOperationCompleted = AddressOf Me.OngidenBelgeleriIndirEttnOperationCompleted
            End If
            ' The array order matches the blocking call.
            Me.InvokeAsync("gidenBelgeleriIndirEttn", New Object() {vergiTcKimlikNo, belgeEttnListesi, belgeTuru, belgeFormati}, Me.gidenBelgeleriIndirEttnOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for gidenBelgeleriIndirEttnAsync.
        ''' </summary>
        Private Sub OngidenBelgeleriIndirEttnOperationCompleted(ByVal arg As Object)
            ' No event is raised without a listener.
            If (Not (Me.gidenBelgeleriIndirEttnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Exposes the downloaded bytes through the typed args.
                RaiseEvent gidenBelgeleriIndirEttnCompleted(Me, New gidenBelgeleriIndirEttnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub gelenFaturalariArsiveKaldir(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute("invoiceEttnListesi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal invoiceEttnListesi() As String)
            ' No value comes back, but the call blocks until the reply arrives and throws on a
            ' fault. Each string in invoiceEttnListesi becomes a repeated invoiceEttnListesi
            ' element, so an empty array sends no identifiers.
            Me.Invoke("gelenFaturalariArsiveKaldir", New Object() {vergiTcKimlikNo, invoiceEttnListesi})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub gelenFaturalariArsiveKaldirAsync(ByVal vergiTcKimlikNo As String, ByVal invoiceEttnListesi() As String)
            ' Shorter overload; it forwards Nothing as the user state.
            Me.gelenFaturalariArsiveKaldirAsync(vergiTcKimlikNo, invoiceEttnListesi, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub gelenFaturalariArsiveKaldirAsync(ByVal vergiTcKimlikNo As String, ByVal invoiceEttnListesi() As String, ByVal userState As Object)
            ' Lazy creation of the delegate for this operation.
            If (Me.gelenFaturalariArsiveKaldirOperationCompleted Is Nothing) Then
                Me.gelenFaturalariArsiveKaldirOperationCompleted = AddressOf Me.OngelenFaturalariArsiveKaldirOperationCompleted
            End If
            ' The argument layout matches the blocking call.
            Me.InvokeAsync("gelenFaturalariArsiveKaldir", New Object() {vergiTcKimlikNo, invoiceEttnListesi}, Me.gelenFaturalariArsiveKaldirOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the operation that has no return value.
        ''' </summary>
        Private Sub OngelenFaturalariArsiveKaldirOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the outcome is dropped.
            If (Not (Me.gelenFaturalariArsiveKaldirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses AsyncCompletedEventArgs because there is no return value to carry.
                RaiseEvent gelenFaturalariArsiveKaldirCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub gidenFaturalariArsiveKaldir(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute("invoiceEttnListesi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal invoiceEttnListesi() As String)
            ' Blocks until the service responds and throws on a fault. The argument layout mirrors
            ' gelenFaturalariArsiveKaldir, and only the operation name sent differs.
            Me.Invoke("gidenFaturalariArsiveKaldir", New Object() {vergiTcKimlikNo, invoiceEttnListesi})
        End Sub
        
    End Class
    
End Namespace
