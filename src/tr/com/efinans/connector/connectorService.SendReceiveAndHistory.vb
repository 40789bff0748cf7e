' Exposes a set of remote SOAP operations as methods on a partial proxy class, with a blocking
' form and an event-based asynchronous form for most of them. A blocking method passes its
' arguments, in declared order, to the inherited Invoke. Invoke serializes them into one wrapped,
' literal request element and returns the decoded response as an object array, and the method
' casts the first item of that array to its declared return type. An asynchronous overload pair
' forwards to InvokeAsync through a per-operation callback field that is created on first use and
' then reused. When such a call finishes, that callback raises a typed completed event only if a
' handler is attached.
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
        ''' Invoke finds this method by the name string it is given and reads this attribute and the
        ''' parameter metadata from it, so that string and the method name must stay identical.
        ''' Wrapped style puts all parameters inside one element named after the operation, in
        ''' RequestNamespace. Unqualified form leaves the child elements in no namespace, and
        ''' because no element name is given, each element takes the parameter's own name, so
        ''' renaming a parameter changes what the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function yereleAktarilacakBelgeleriAl(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal entegrasyonHedefi As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType()
            ' Invoke blocks until the response arrives, and a SOAP fault surfaces as an exception
            ' rather than as a returned value. Values are matched to parameters by position, so
            ' this array must follow the signature's order exactly.
            Dim results() As Object = Me.Invoke("yereleAktarilacakBelgeleriAl", New Object() {vergiTcKimlikNo, entegrasyonHedefi, belgeTuru})
            ' The serializer has already built the serviceReturnType elements from the response's
            ' return element; the cast only changes the static type from Object.
            Return CType(results(0),serviceReturnType())
        End Function
        
        ''' <summary>
        ''' Sending Nothing as userState gives handlers no per-call value in UserState to tell
        ''' concurrent calls of this operation apart.
        ''' </summary>
        Public Overloads Sub yereleAktarilacakBelgeleriAlAsync(ByVal vergiTcKimlikNo As String, ByVal entegrasyonHedefi As String, ByVal belgeTuru As String)
            ' Both overloads end in the same InvokeAsync path, so any change to argument handling
            ' belongs in the four-argument overload only.
            Me.yereleAktarilacakBelgeleriAlAsync(vergiTcKimlikNo, entegrasyonHedefi, belgeTuru, Nothing)
        End Sub
        
        Public Overloads Sub yereleAktarilacakBelgeleriAlAsync(ByVal vergiTcKimlikNo As String, ByVal entegrasyonHedefi As String, ByVal belgeTuru As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and then reused for every later
            ' asynchronous call of this operation, so all of them complete through the same
            ' method.
            If (Me.yereleAktarilacakBelgeleriAlOperationCompleted Is Nothing) Then
                Me.yereleAktarilacakBelgeleriAlOperationCompleted = AddressOf Me.OnyereleAktarilacakBelgeleriAlOperationCompleted
            End If
            ' InvokeAsync returns at once; the response is handled later by the completion method,
            ' and userState travels through unchanged to the event arguments.
            Me.InvokeAsync("yereleAktarilacakBelgeleriAl", New Object() {vergiTcKimlikNo, entegrasyonHedefi, belgeTuru}, Me.yereleAktarilacakBelgeleriAlOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg carries the outcome of the asynchronous call, whether it is a result, an error or a
        ''' cancellation, all in one InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnyereleAktarilacakBelgeleriAlOperationCompleted(ByVal arg As Object)
            ' The hidden Event backing field that VB creates for the event is Nothing while no
            ' handler is attached. In that case the outcome, including any error, is dropped
            ' without notice.
            If (Not (Me.yereleAktarilacakBelgeleriAlCompletedEvent) Is Nothing) Then
                ' The cast cannot fail for calls started by the overload above, since InvokeAsync
                ' always hands this callback an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same object array the blocking call would return. The typed
                ' arguments receive it whole, together with Error and Cancelled, so a handler
                ' should check those two before reading a result.
                RaiseEvent yereleAktarilacakBelgeleriAlCompleted(Me, New yereleAktarilacakBelgeleriAlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' belgeOidListesi has an explicit element name and no wrapper element, so each array item
        ''' goes out as its own repeated belgeOidListesi element, and an empty array sends none. The
        ''' return arrives as base64 text, and IsNullable allows the server to answer with a nil
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gidenBelgeleriIndir(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute("belgeOidListesi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeOidListesi() As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeFormati As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> Byte()
            ' The array is passed as a single item of the argument array; the serializer expands
            ' it into repeated elements.
            Dim results() As Object = Me.Invoke("gidenBelgeleriIndir", New Object() {vergiTcKimlikNo, belgeOidListesi, belgeTuru, belgeFormati})
            ' A nil return element decodes to Nothing, so callers should check for Nothing before
            ' using the bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Same as the other parameterless-state overloads: it forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub gidenBelgeleriIndirAsync(ByVal vergiTcKimlikNo As String, ByVal belgeOidListesi() As String, ByVal belgeTuru As String, ByVal belgeFormati As String)
            Me.gidenBelgeleriIndirAsync(vergiTcKimlikNo, belgeOidListesi, belgeTuru, belgeFormati, Nothing)
        End Sub
        
        Public Overloads Sub gidenBelgeleriIndirAsync(ByVal vergiTcKimlikNo As String, ByVal belgeOidListesi() As String, ByVal belgeTuru As String, ByVal belgeFormati As String, ByVal userState As Object)
            ' The delegate field is separate for each operation, so completions of this operation
            ' never reach another operation's handler.
            If (Me.gidenBelgeleriIndirOperationCompleted Is Nothing) Then
                Me.gidenBelgeleriIndirOperationCompleted = AddressOf Me.OngidenBelgeleriIndirOperationCompleted
            End If
            ' The argument array here has four items in the same order as the blocking method,
            ' which the server-side mapping relies on.
            Me.InvokeAsync("gidenBelgeleriIndir", New Object() {vergiTcKimlikNo, belgeOidListesi, belgeTuru, belgeFormati}, Me.gidenBelgeleriIndirOperationCompleted, userState)
        End Sub
        
        Private Sub OngidenBelgeleriIndirOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the downloaded bytes of an asynchronous call are
            ' discarded.
            If (Not (Me.gidenBelgeleriIndirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments are built fresh for each completion; nothing from
                ' earlier calls is kept on the proxy.
                RaiseEvent gidenBelgeleriIndirCompleted(Me, New gidenBelgeleriIndirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only one parameter is sent. The response is decoded into an array of eFaturaKullanici,
        ''' one element for each repeated return element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function efaturaKullaniciBilgisi(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> eFaturaKullanici()
            ' The single-item argument array still has to match the one declared parameter by
            ' position.
            Dim results() As Object = Me.Invoke("efaturaKullaniciBilgisi", New Object() {vergiTcKimlikNo})
            ' The cast only narrows the static type; the items were already deserialized by
            ' Invoke.
            Return CType(results(0),eFaturaKullanici())
        End Function
        
        Public Overloads Sub efaturaKullaniciBilgisiAsync(ByVal vergiTcKimlikNo As String)
            Me.efaturaKullaniciBilgisiAsync(vergiTcKimlikNo, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back in the completed event's UserState, so a caller can pass any
        ''' object to recognise which request finished.
        ''' </summary>
        Public Overloads Sub efaturaKullaniciBilgisiAsync(ByVal vergiTcKimlikNo As String, ByVal userState As Object)
            If (Me.efaturaKullaniciBilgisiOperationCompleted Is Nothing) Then
                Me.efaturaKullaniciBilgisiOperationCompleted = AddressOf Me.OnefaturaKullaniciBilgisiOperationCompleted
            End If
            ' The operation name string must match the blocking method's name, because InvokeAsync
            ' uses it to find the same SOAP metadata.
            Me.InvokeAsync("efaturaKullaniciBilgisi", New Object() {vergiTcKimlikNo}, Me.efaturaKullaniciBilgisiOperationCompleted, userState)
        End Sub
        
        Private Sub OnefaturaKullaniciBilgisiOperationCompleted(ByVal arg As Object)
            ' Handlers attached after the call started still receive the event, since this check
            ' runs only at completion time.
            If (Not (Me.efaturaKullaniciBilgisiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent efaturaKullaniciBilgisiCompleted(Me, New efaturaKullaniciBilgisiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sonAlinanBelgeSiraNumarasi is declared as String, so the caller decides its text form;
        ''' the value is sent exactly as given inside its own element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gelenBelgeleriAl(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sonAlinanBelgeSiraNumarasi As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType()
            ' The three values are placed in signature order: vergiTcKimlikNo,
            ' sonAlinanBelgeSiraNumarasi, belgeTuru.
            Dim results() As Object = Me.Invoke("gelenBelgeleriAl", New Object() {vergiTcKimlikNo, sonAlinanBelgeSiraNumarasi, belgeTuru})
            ' The result has the same array type as the one returned by
            ' yereleAktarilacakBelgeleriAl, so callers can read both responses with the same code.
            Return CType(results(0),serviceReturnType())
        End Function
        
        Public Overloads Sub gelenBelgeleriAlAsync(ByVal vergiTcKimlikNo As String, ByVal sonAlinanBelgeSiraNumarasi As String, ByVal belgeTuru As String)
            Me.gelenBelgeleriAlAsync(vergiTcKimlikNo, sonAlinanBelgeSiraNumarasi, belgeTuru, Nothing)
        End Sub
        
        ''' <summary>
        ''' The four-argument overload is where the callback is set up; the three-argument one only
        ''' supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub gelenBelgeleriAlAsync(ByVal vergiTcKimlikNo As String, ByVal sonAlinanBelgeSiraNumarasi As String, ByVal belgeTuru As String, ByVal userState As Object)
            If (Me.gelenBelgeleriAlOperationCompleted Is Nothing) Then
                Me.gelenBelgeleriAlOperationCompleted = AddressOf Me.OngelenBelgeleriAlOperationCompleted
            End If
            Me.InvokeAsync("gelenBelgeleriAl", New Object() {vergiTcKimlikNo, sonAlinanBelgeSiraNumarasi, belgeTuru}, Me.gelenBelgeleriAlOperationCompleted, userState)
        End Sub
        
        Private Sub OngelenBelgeleriAlOperationCompleted(ByVal arg As Object)
            ' As in the other completion methods, nothing is raised and any error is lost when no
            ' handler is attached.
            If (Not (Me.gelenBelgeleriAlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gelenBelgeleriAlCompleted(Me, New gelenBelgeleriAlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ettnler is flattened like belgeOidListesi: each string is sent as its own repeated
        ''' ettnler element, with no enclosing list element. The response is decoded into a String
        ''' array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gelenBelgeXmlleriniAl(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute("ettnler", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ettnler() As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String()
            ' ettnler goes in as a single array item; the serializer, not this code, turns it into
            ' repeated elements.
            Dim results() As Object = Me.Invoke("gelenBelgeXmlleriniAl", New Object() {vergiTcKimlikNo, ettnler, belgeTuru})
            ' Each string in the result is kept as text; no XML parsing happens here.
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub gelenBelgeXmlleriniAlAsync(ByVal vergiTcKimlikNo As String, ByVal ettnler() As String, ByVal belgeTuru As String)
            Me.gelenBelgeXmlleriniAlAsync(vergiTcKimlikNo, ettnler, belgeTuru, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async form sends the same three values in the same order as the blocking form.
        ''' </summary>
        Public Overloads Sub gelenBelgeXmlleriniAlAsync(ByVal vergiTcKimlikNo As String, ByVal ettnler() As String, ByVal belgeTuru As String, ByVal userState As Object)
            If (Me.gelenBelgeXmlleriniAlOperationCompleted Is Nothing) Then
                Me.gelenBelgeXmlleriniAlOperationCompleted = AddressOf Me.OngelenBelgeXmlleriniAlOperationCompleted
            End If
            Me.InvokeAsync("gelenBelgeXmlleriniAl", New Object() {vergiTcKimlikNo, ettnler, belgeTuru}, Me.gelenBelgeXmlleriniAlOperationCompleted, userState)
        End Sub
        
        Private Sub OngelenBelgeXmlleriniAlOperationCompleted(ByVal arg As Object)
            ' Cancelled and Error are passed on unchanged, so a handler can tell a cancelled call
            ' from a failed one.
            If (Not (Me.gelenBelgeXmlleriniAlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gelenBelgeXmlleriniAlCompleted(Me, New gelenBelgeXmlleriniAlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here with a Boolean result; the response value is read as an XML
        ''' boolean before the cast.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function efaturaKullanicisi(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' One argument, matched by position to vergiTcKimlikNo.
            Dim results() As Object = Me.Invoke("efaturaKullanicisi", New Object() {vergiTcKimlikNo})
            ' CType unboxes the Boolean. If results(0) were Nothing, the VB conversion would yield
            ' False rather than throw.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub efaturaKullanicisiAsync(ByVal vergiTcKimlikNo As String)
            Me.efaturaKullanicisiAsync(vergiTcKimlikNo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same callback caching pattern: the first asynchronous call creates the delegate, and
        ''' later calls reuse it.
        ''' </summary>
        Public Overloads Sub efaturaKullanicisiAsync(ByVal vergiTcKimlikNo As String, ByVal userState As Object)
            If (Me.efaturaKullanicisiOperationCompleted Is Nothing) Then
                Me.efaturaKullanicisiOperationCompleted = AddressOf Me.OnefaturaKullanicisiOperationCompleted
            End If
            Me.InvokeAsync("efaturaKullanicisi", New Object() {vergiTcKimlikNo}, Me.efaturaKullanicisiOperationCompleted, userState)
        End Sub
        
        Private Sub OnefaturaKullanicisiOperationCompleted(ByVal arg As Object)
            ' The event fires on the context captured by InvokeAsync when the call started, not
            ' necessarily on the thread that handles the network response.
            If (Not (Me.efaturaKullanicisiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent efaturaKullanicisiCompleted(Me, New efaturaKullanicisiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' kayitZamani is a String rather than a date type, so the caller must format the value as
        ''' the server expects; no conversion happens on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function eFaturaKayitliKullaniciListele(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal kayitZamani As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> eFaturaKullanici()
            ' The argument array has one item matching kayitZamani.
            Dim results() As Object = Me.Invoke("eFaturaKayitliKullaniciListele", New Object() {kayitZamani})
            ' Returns the same eFaturaKullanici array type as efaturaKullaniciBilgisi, so both
            ' responses can be handled by the same code.
            Return CType(results(0),eFaturaKullanici())
        End Function
        
        Public Overloads Sub eFaturaKayitliKullaniciListeleAsync(ByVal kayitZamani As String)
            Me.eFaturaKayitliKullaniciListeleAsync(kayitZamani, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is stored only for the duration of the call and returned in the completed
        ''' event.
        ''' </summary>
        Public Overloads Sub eFaturaKayitliKullaniciListeleAsync(ByVal kayitZamani As String, ByVal userState As Object)
            If (Me.eFaturaKayitliKullaniciListeleOperationCompleted Is Nothing) Then
                Me.eFaturaKayitliKullaniciListeleOperationCompleted = AddressOf Me.OneFaturaKayitliKullaniciListeleOperationCompleted
            End If
            Me.InvokeAsync("eFaturaKayitliKullaniciListele", New Object() {kayitZamani}, Me.eFaturaKayitliKullaniciListeleOperationCompleted, userState)
        End Sub
        
        Private Sub OneFaturaKayitliKullaniciListeleOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, a returned list from an asynchronous call is discarded.
            If (Not (Me.eFaturaKayitliKullaniciListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent eFaturaKayitliKullaniciListeleCompleted(Me, New eFaturaKayitliKullaniciListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wire shape as gidenBelgeleriIndir, except the array is sent as repeated ettnler
        ''' elements instead of belgeOidListesi elements. The return is likewise nullable base64
        ''' bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gelenBelgeleriIndir(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute("ettnler", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ettnler() As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeFormati As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> Byte()
            ' The four values follow the signature order; swapping belgeTuru and belgeFormati
            ' would compile, since both are String, but would send them in the wrong elements.
            Dim results() As Object = Me.Invoke("gelenBelgeleriIndir", New Object() {vergiTcKimlikNo, ettnler, belgeTuru, belgeFormati})
            ' A nil return element comes back as Nothing, as in gidenBelgeleriIndir.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub gelenBelgeleriIndirAsync(ByVal vergiTcKimlikNo As String, ByVal ettnler() As String, ByVal belgeTuru As String, ByVal belgeFormati As String)
            Me.gelenBelgeleriIndirAsync(vergiTcKimlikNo, ettnler, belgeTuru, belgeFormati, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async path passes the ettnler array unchanged into InvokeAsync together with the
        ''' other three values.
        ''' </summary>
        Public Overloads Sub gelenBelgeleriIndirAsync(ByVal vergiTcKimlikNo As String, ByVal ettnler() As String, ByVal belgeTuru As String, ByVal belgeFormati As String, ByVal userState As Object)
            If (Me.gelenBelgeleriIndirOperationCompleted Is Nothing) Then
                Me.gelenBelgeleriIndirOperationCompleted = AddressOf Me.OngelenBelgeleriIndirOperationCompleted
            End If
            Me.InvokeAsync("gelenBelgeleriIndir", New Object() {vergiTcKimlikNo, ettnler, belgeTuru, belgeFormati}, Me.gelenBelgeleriIndirOperationCompleted, userState)
        End Sub
        
        Private Sub OngelenBelgeleriIndirOperationCompleted(ByVal arg As Object)
            ' The completion method follows the same pattern as the others and fires only when a
            ' handler is attached.
            If (Not (Me.gelenBelgeleriIndirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gelenBelgeleriIndirCompleted(Me, New gelenBelgeleriIndirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends seven values. veri is base64-encoded and nullable, so Nothing goes out as a nil
        ''' element rather than being left out. The response element is named belgeOid instead of
        ''' return, so the response parser looks for that name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function belgeGonder(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> ByVal veri() As Byte, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeHash As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal mimeType As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeVersiyon As String) As <System.Xml.Serialization.XmlElementAttribute("belgeOid", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' Seven positional values: several are adjacent String parameters that would compile
            ' in any order, so the order here must follow the signature.
            Dim results() As Object = Me.Invoke("belgeGonder", New Object() {vergiTcKimlikNo, belgeTuru, belgeNo, veri, belgeHash, mimeType, belgeVersiyon})
            ' The result is the text of the belgeOid response element.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub belgeGonderAsync(ByVal vergiTcKimlikNo As String, ByVal belgeTuru As String, ByVal belgeNo As String, ByVal veri() As Byte, ByVal belgeHash As String, ByVal mimeType As String, ByVal belgeVersiyon As String)
            Me.belgeGonderAsync(vergiTcKimlikNo, belgeTuru, belgeNo, veri, belgeHash, mimeType, belgeVersiyon, Nothing)
        End Sub
        
        ''' <summary>
        ''' The eight-argument overload sends the same seven values in the same order as the
        ''' blocking call, with userState added.
        ''' </summary>
        Public Overloads Sub belgeGonderAsync(ByVal vergiTcKimlikNo As String, ByVal belgeTuru As String, ByVal belgeNo As String, ByVal veri() As Byte, ByVal belgeHash As String, ByVal mimeType As String, ByVal belgeVersiyon As String, ByVal userState As Object)
            If (Me.belgeGonderOperationCompleted Is Nothing) Then
                Me.belgeGonderOperationCompleted = AddressOf Me.OnbelgeGonderOperationCompleted
            End If
            ' veri is passed by reference inside the argument array, so it should stay unchanged
            ' until serialization has taken place.
            Me.InvokeAsync("belgeGonder", New Object() {vergiTcKimlikNo, belgeTuru, belgeNo, veri, belgeHash, mimeType, belgeVersiyon}, Me.belgeGonderOperationCompleted, userState)
        End Sub
        
        Private Sub OnbelgeGonderOperationCompleted(ByVal arg As Object)
            ' The typed event arguments carry the belgeOid string result for handlers.
            If (Not (Me.belgeGonderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent belgeGonderCompleted(Me, New belgeGonderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two string values go out. The response is decoded into a single gidenBelgeDurum object
        ''' rather than an array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gidenBelgeDurumSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeOid As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> gidenBelgeDurum
            ' The order is vergiTcKimlikNo, then belgeOid, matching the signature.
            Dim results() As Object = Me.Invoke("gidenBelgeDurumSorgula", New Object() {vergiTcKimlikNo, belgeOid})
            ' The cast changes only the static type of the gidenBelgeDurum object that Invoke has
            ' already built.
            Return CType(results(0),gidenBelgeDurum)
        End Function
        
        Public Overloads Sub gidenBelgeDurumSorgulaAsync(ByVal vergiTcKimlikNo As String, ByVal belgeOid As String)
            Me.gidenBelgeDurumSorgulaAsync(vergiTcKimlikNo, belgeOid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern: the delegate is created on first use and userState is passed
        ''' through.
        ''' </summary>
        Public Overloads Sub gidenBelgeDurumSorgulaAsync(ByVal vergiTcKimlikNo As String, ByVal belgeOid As String, ByVal userState As Object)
            If (Me.gidenBelgeDurumSorgulaOperationCompleted Is Nothing) Then
                Me.gidenBelgeDurumSorgulaOperationCompleted = AddressOf Me.OngidenBelgeDurumSorgulaOperationCompleted
            End If
            Me.InvokeAsync("gidenBelgeDurumSorgula", New Object() {vergiTcKimlikNo, belgeOid}, Me.gidenBelgeDurumSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OngidenBelgeDurumSorgulaOperationCompleted(ByVal arg As Object)
            ' A completion with no handler attached drops the gidenBelgeDurum result.
            If (Not (Me.gidenBelgeDurumSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gidenBelgeDurumSorgulaCompleted(Me, New gidenBelgeDurumSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter order differs from most operations here: ettn comes first and vknTckn
        ''' last. All three are String, so a call in the other methods' style would compile and
        ''' still send values into the wrong elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaTarihcesiSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ettn As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal faturaYonu As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vknTckn As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType()
            ' The array follows this method's own order: ettn, faturaYonu, vknTckn.
            Dim results() As Object = Me.Invoke("faturaTarihcesiSorgula", New Object() {ettn, faturaYonu, vknTckn})
            ' Returns the same serviceReturnType array type used by yereleAktarilacakBelgeleriAl
            ' and gelenBelgeleriAl.
            Return CType(results(0),serviceReturnType())
        End Function
        
        Public Overloads Sub faturaTarihcesiSorgulaAsync(ByVal ettn As String, ByVal faturaYonu As String, ByVal vknTckn As String)
            Me.faturaTarihcesiSorgulaAsync(ettn, faturaYonu, vknTckn, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async form keeps the same ettn, faturaYonu, vknTckn order.
        ''' </summary>
        Public Overloads Sub faturaTarihcesiSorgulaAsync(ByVal ettn As String, ByVal faturaYonu As String, ByVal vknTckn As String, ByVal userState As Object)
            If (Me.faturaTarihcesiSorgulaOperationCompleted Is Nothing) Then
                Me.faturaTarihcesiSorgulaOperationCompleted = AddressOf Me.OnfaturaTarihcesiSorgulaOperationCompleted
            End If
            Me.InvokeAsync("faturaTarihcesiSorgula", New Object() {ettn, faturaYonu, vknTckn}, Me.faturaTarihcesiSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OnfaturaTarihcesiSorgulaOperationCompleted(ByVal arg As Object)
            ' This completion method raises faturaTarihcesiSorgulaCompleted only when a handler is
            ' attached, like the rest.
            If (Not (Me.faturaTarihcesiSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent faturaTarihcesiSorgulaCompleted(Me, New faturaTarihcesiSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Because the element name comes from the parameter name, the request element is spelled
        ''' irasliyeYonu exactly as written. Renaming the parameter would change the element the
        ''' server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function irsaliyeTarihcesiSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ettn As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal irasliyeYonu As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vknTckn As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType()
            ' The array order is ettn, irasliyeYonu, vknTckn, mirroring faturaTarihcesiSorgula.
            Dim results() As Object = Me.Invoke("irsaliyeTarihcesiSorgula", New Object() {ettn, irasliyeYonu, vknTckn})
            ' The result has the same serviceReturnType array type as faturaTarihcesiSorgula.
            Return CType(results(0),serviceReturnType())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState to the overload that takes a userState.
        ''' </summary>
        Public Overloads Sub irsaliyeTarihcesiSorgulaAsync(ByVal ettn As String, ByVal irasliyeYonu As String, ByVal vknTckn As String)
            Me.irsaliyeTarihcesiSorgulaAsync(ettn, irasliyeYonu, vknTckn, Nothing)
        End Sub
        
    End Class
    
End Namespace
