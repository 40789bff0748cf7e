' Exposes remote SOAP operations as methods on the connectorService proxy, as blocking calls and
' as event-based asynchronous overloads. A blocking method passes its arguments, in declared
' order, to the inherited Invoke. Invoke sends a document/literal wrapped request and returns the
' response parts, and the first part is cast to the declared return type. Each Async overload
' starts the same request through InvokeAsync, using a per-operation callback field that is filled
' on first use. The private On...OperationCompleted methods shown here wrap the outcome in the
' operation's own event arguments, and raise its Completed event only when a handler is attached.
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
        Public Overloads Sub irsaliyeTarihcesiSorgulaAsync(ByVal ettn As String, ByVal irasliyeYonu As String, ByVal vknTckn As String, ByVal userState As Object)
            ' The callback delegate is created only on the first asynchronous call and then
            ' reused. Every later call passes InvokeAsync the same delegate instead of allocating
            ' a new one.
            If (Me.irsaliyeTarihcesiSorgulaOperationCompleted Is Nothing) Then
                Me.irsaliyeTarihcesiSorgulaOperationCompleted = AddressOf Me.OnirsaliyeTarihcesiSorgulaOperationCompleted
            End If
            ' The argument array is positional, so ettn, irasliyeYonu and vknTckn must stay in
            ' this order to match the operation's parameters. userState is the object the base
            ' class uses to track this pending call, for example when CancelAsync is given that
            ' same object.
            Me.InvokeAsync("irsaliyeTarihcesiSorgula", New Object() {ettn, irasliyeYonu, vknTckn}, Me.irsaliyeTarihcesiSorgulaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, whether the call succeeded, failed or was cancelled. The
        ''' base class posts it through the asynchronous operation captured at the start, so
        ''' handlers run on the synchronization context that was current when the call began.
        ''' </summary>
        Private Sub OnirsaliyeTarihcesiSorgulaOperationCompleted(ByVal arg As Object)
            ' irsaliyeTarihcesiSorgulaCompletedEvent is the hidden backing field VB creates for
            ' the event. It is Nothing while no handler is attached, and then the outcome,
            ' including any error, is silently dropped.
            If (Not (Me.irsaliyeTarihcesiSorgulaCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs to this callback, so the cast
                ' exposes Results, Error, Cancelled and UserState without a type test.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed over together with the error, the cancellation
                ' flag and the caller's userState, so a handler can match this completion to the
                ' call that started it.
                RaiseEvent irsaliyeTarihcesiSorgulaCompleted(Me, New irsaliyeTarihcesiSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gelenBelgeEkleriAl(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal uuid As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vknTckn As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> Byte()
            ' Blocks the calling thread until the response arrives. Invoke writes uuid, vknTckn
            ' and belgeTuru as unqualified child elements of a wrapper element in the request
            ' namespace. A SOAP fault from the service surfaces as an exception thrown from this
            ' line, not as a return value.
            Dim results() As Object = Me.Invoke("gelenBelgeEkleriAl", New Object() {uuid, vknTckn, belgeTuru})
            ' The first response part is the return element. Because it is typed base64Binary, the
            ' serializer has already decoded its text into bytes. Because it is nillable, an
            ' xsi:nil response comes back as Nothing, which callers must handle.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub gelenBelgeEkleriAlAsync(ByVal uuid As String, ByVal vknTckn As String, ByVal belgeTuru As String)
            ' Passing Nothing as userState gives this call no token, so CancelAsync cannot single
            ' it out later.
            Me.gelenBelgeEkleriAlAsync(uuid, vknTckn, belgeTuru, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub gelenBelgeEkleriAlAsync(ByVal uuid As String, ByVal vknTckn As String, ByVal belgeTuru As String, ByVal userState As Object)
            ' The field belongs to this operation alone, so completions of different operations
            ' never share a callback.
            If (Me.gelenBelgeEkleriAlOperationCompleted Is Nothing) Then
                Me.gelenBelgeEkleriAlOperationCompleted = AddressOf Me.OngelenBelgeEkleriAlOperationCompleted
            End If
            ' Returns at once. The bytes arrive later, and only through
            ' gelenBelgeEkleriAlCompleted, never as a return value of this Sub.
            Me.InvokeAsync("gelenBelgeEkleriAl", New Object() {uuid, vknTckn, belgeTuru}, Me.gelenBelgeEkleriAlOperationCompleted, userState)
        End Sub
        
        Private Sub OngelenBelgeEkleriAlOperationCompleted(ByVal arg As Object)
            ' With no subscriber to gelenBelgeEkleriAlCompleted, the downloaded bytes are
            ' discarded. A handler must be attached before the call completes, and attaching it
            ' before starting the call is the dependable order.
            If (Not (Me.gelenBelgeEkleriAlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gelenBelgeEkleriAlCompleted(Me, New gelenBelgeEkleriAlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gidenBelgeEkleriAl(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal uuid As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vknTckn As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> Byte()
            ' Same shape as gelenBelgeEkleriAl; only the operation name passed to Invoke differs.
            ' That string must match this method's own name, because Invoke uses it to find the
            ' SOAP attributes (namespaces, wrapping, parameter forms) declared on this method.
            Dim results() As Object = Me.Invoke("gidenBelgeEkleriAl", New Object() {uuid, vknTckn, belgeTuru})
            ' A nil return element gives Nothing here too, so the caller must test for Nothing
            ' before reading the array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub gidenBelgeEkleriAlAsync(ByVal uuid As String, ByVal vknTckn As String, ByVal belgeTuru As String)
            ' Delegates to the four-argument overload with no userState, so the completion handler
            ' receives Nothing in UserState.
            Me.gidenBelgeEkleriAlAsync(uuid, vknTckn, belgeTuru, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub gidenBelgeEkleriAlAsync(ByVal uuid As String, ByVal vknTckn As String, ByVal belgeTuru As String, ByVal userState As Object)
            If (Me.gidenBelgeEkleriAlOperationCompleted Is Nothing) Then
                Me.gidenBelgeEkleriAlOperationCompleted = AddressOf Me.OngidenBelgeEkleriAlOperationCompleted
            End If
            ' uuid, vknTckn and belgeTuru keep the same order as in the blocking call, so both
            ' paths send an identical request body.
            Me.InvokeAsync("gidenBelgeEkleriAl", New Object() {uuid, vknTckn, belgeTuru}, Me.gidenBelgeEkleriAlOperationCompleted, userState)
        End Sub
        
        Private Sub OngidenBelgeEkleriAlOperationCompleted(ByVal arg As Object)
            If (Not (Me.gidenBelgeEkleriAlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel alongside Results, so a handler should check them
                ' before treating the call as a success.
                RaiseEvent gidenBelgeEkleriAlCompleted(Me, New gidenBelgeEkleriAlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function kayitliKullaniciListeleExtended(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal urun As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal gecmisEklensin As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlIgnoreAttribute()> ByVal gecmisEklensinSpecified As Boolean) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> Byte()
            ' gecmisEklensinSpecified follows the serializer's Specified convention: because of
            ' XmlIgnore it is never sent itself, but it decides whether gecmisEklensin is written.
            ' For example, gecmisEklensin = 1 with gecmisEklensinSpecified = True puts a
            ' gecmisEklensin element holding 1 in the request. The same 1 with False leaves the
            ' element out entirely, so the service sees no value at all rather than 0 or 1.
            Dim results() As Object = Me.Invoke("kayitliKullaniciListeleExtended", New Object() {urun, gecmisEklensin, gecmisEklensinSpecified})
            ' The response is decoded from base64 like the attachment calls, and a nil element
            ' returns Nothing.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub kayitliKullaniciListeleExtendedAsync(ByVal urun As String, ByVal gecmisEklensin As Integer, ByVal gecmisEklensinSpecified As Boolean)
            ' The Specified flag is forwarded unchanged, so the asynchronous path omits or sends
            ' gecmisEklensin exactly as the blocking call would for the same arguments.
            Me.kayitliKullaniciListeleExtendedAsync(urun, gecmisEklensin, gecmisEklensinSpecified, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub kayitliKullaniciListeleExtendedAsync(ByVal urun As String, ByVal gecmisEklensin As Integer, ByVal gecmisEklensinSpecified As Boolean, ByVal userState As Object)
            If (Me.kayitliKullaniciListeleExtendedOperationCompleted Is Nothing) Then
                Me.kayitliKullaniciListeleExtendedOperationCompleted = AddressOf Me.OnkayitliKullaniciListeleExtendedOperationCompleted
            End If
            ' The flag is placed in the argument array next to its value, so the serializer can
            ' pair the two when it decides whether to write gecmisEklensin.
            Me.InvokeAsync("kayitliKullaniciListeleExtended", New Object() {urun, gecmisEklensin, gecmisEklensinSpecified}, Me.kayitliKullaniciListeleExtendedOperationCompleted, userState)
        End Sub
        
        Private Sub OnkayitliKullaniciListeleExtendedOperationCompleted(ByVal arg As Object)
            If (Not (Me.kayitliKullaniciListeleExtendedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only with a subscriber attached; otherwise the listing bytes from this
                ' call are lost.
                RaiseEvent kayitliKullaniciListeleExtendedCompleted(Me, New kayitliKullaniciListeleExtendedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function kayitliKullaniciListeleExtendedVknTckn(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vknTckn As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal urun As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> Byte()
            ' Two string parameters, vknTckn then urun. Swapping the array entries would send each
            ' value under the other's element name, with no error raised on this side.
            Dim results() As Object = Me.Invoke("kayitliKullaniciListeleExtendedVknTckn", New Object() {vknTckn, urun})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub kayitliKullaniciListeleExtendedVknTcknAsync(ByVal vknTckn As String, ByVal urun As String)
            ' Forwards with a Nothing userState, so overlapping calls of this overload cannot be
            ' told apart in their completions.
            Me.kayitliKullaniciListeleExtendedVknTcknAsync(vknTckn, urun, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub kayitliKullaniciListeleExtendedVknTcknAsync(ByVal vknTckn As String, ByVal urun As String, ByVal userState As Object)
            If (Me.kayitliKullaniciListeleExtendedVknTcknOperationCompleted Is Nothing) Then
                Me.kayitliKullaniciListeleExtendedVknTcknOperationCompleted = AddressOf Me.OnkayitliKullaniciListeleExtendedVknTcknOperationCompleted
            End If
            ' The array order vknTckn, urun must match the blocking method's parameter order,
            ' since the same SOAP metadata is used for both paths.
            Me.InvokeAsync("kayitliKullaniciListeleExtendedVknTckn", New Object() {vknTckn, urun}, Me.kayitliKullaniciListeleExtendedVknTcknOperationCompleted, userState)
        End Sub
        
        Private Sub OnkayitliKullaniciListeleExtendedVknTcknOperationCompleted(ByVal arg As Object)
            If (Not (Me.kayitliKullaniciListeleExtendedVknTcknCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent kayitliKullaniciListeleExtendedVknTcknCompleted(Me, New kayitliKullaniciListeleExtendedVknTcknCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function kayitliKullaniciListeleExtendedTime(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal kayitZamani As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal urun As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal gecmisEklensin As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlIgnoreAttribute()> ByVal gecmisEklensinSpecified As Boolean) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> Byte()
            ' Adds kayitZamani ahead of the same urun and gecmisEklensin pair used by
            ' kayitliKullaniciListeleExtended. kayitZamani is sent as a plain string, so its
            ' format is whatever the caller supplies, with no parsing or checking here.
            Dim results() As Object = Me.Invoke("kayitliKullaniciListeleExtendedTime", New Object() {kayitZamani, urun, gecmisEklensin, gecmisEklensinSpecified})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub kayitliKullaniciListeleExtendedTimeAsync(ByVal kayitZamani As String, ByVal urun As String, ByVal gecmisEklensin As Integer, ByVal gecmisEklensinSpecified As Boolean)
            ' All four values, including the Specified flag, pass through unchanged to the
            ' overload that takes userState.
            Me.kayitliKullaniciListeleExtendedTimeAsync(kayitZamani, urun, gecmisEklensin, gecmisEklensinSpecified, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub kayitliKullaniciListeleExtendedTimeAsync(ByVal kayitZamani As String, ByVal urun As String, ByVal gecmisEklensin As Integer, ByVal gecmisEklensinSpecified As Boolean, ByVal userState As Object)
            If (Me.kayitliKullaniciListeleExtendedTimeOperationCompleted Is Nothing) Then
                Me.kayitliKullaniciListeleExtendedTimeOperationCompleted = AddressOf Me.OnkayitliKullaniciListeleExtendedTimeOperationCompleted
            End If
            ' Four positional arguments; if gecmisEklensinSpecified is False, the gecmisEklensin
            ' value in slot three is not written to the request.
            Me.InvokeAsync("kayitliKullaniciListeleExtendedTime", New Object() {kayitZamani, urun, gecmisEklensin, gecmisEklensinSpecified}, Me.kayitliKullaniciListeleExtendedTimeOperationCompleted, userState)
        End Sub
        
        Private Sub OnkayitliKullaniciListeleExtendedTimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.kayitliKullaniciListeleExtendedTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed or cancelled call still raises the event, with Error or Cancelled set.
                RaiseEvent kayitliKullaniciListeleExtendedTimeCompleted(Me, New kayitliKullaniciListeleExtendedTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub checkDateValidControl(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal arg0 As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal arg1 As String)
            ' The operation has no return value, so Invoke's results are ignored. The only
            ' observable outcome is that the call either returns normally or throws, for example
            ' when the service answers with a SOAP fault.
            Me.Invoke("checkDateValidControl", New Object() {arg0, arg1})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub checkDateValidControlAsync(ByVal arg0 As String, ByVal arg1 As String)
            ' No userState is attached, so the completion carries Nothing as its UserState.
            Me.checkDateValidControlAsync(arg0, arg1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub checkDateValidControlAsync(ByVal arg0 As String, ByVal arg1 As String, ByVal userState As Object)
            If (Me.checkDateValidControlOperationCompleted Is Nothing) Then
                Me.checkDateValidControlOperationCompleted = AddressOf Me.OncheckDateValidControlOperationCompleted
            End If
            ' Like the blocking form, the request carries arg0 and arg1 as unqualified elements,
            ' in that order.
            Me.InvokeAsync("checkDateValidControl", New Object() {arg0, arg1}, Me.checkDateValidControlOperationCompleted, userState)
        End Sub
        
        Private Sub OncheckDateValidControlOperationCompleted(ByVal arg As Object)
            If (Not (Me.checkDateValidControlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value, the plain AsyncCompletedEventArgs is enough. Handlers
                ' learn the outcome only from Error and Cancelled.
                RaiseEvent checkDateValidControlCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gidenBelgeleriListele(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal parametreler As gidenBelgeleriListeleParametreleri) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType()
            ' parametreler is serialized as one element whose children come from the members of
            ' gidenBelgeleriListeleParametreleri, so changing that type changes the request shape.
            Dim results() As Object = Me.Invoke("gidenBelgeleriListele", New Object() {parametreler})
            ' The serializer collects the repeated return elements into an array, which is cast
            ' here to serviceReturnType().
            Return CType(results(0),serviceReturnType())
        End Function
        
        '''<remarks/>
        Public Overloads Sub gidenBelgeleriListeleAsync(ByVal parametreler As gidenBelgeleriListeleParametreleri)
            ' Convenience overload that forwards with a Nothing userState.
            Me.gidenBelgeleriListeleAsync(parametreler, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub gidenBelgeleriListeleAsync(ByVal parametreler As gidenBelgeleriListeleParametreleri, ByVal userState As Object)
            If (Me.gidenBelgeleriListeleOperationCompleted Is Nothing) Then
                Me.gidenBelgeleriListeleOperationCompleted = AddressOf Me.OngidenBelgeleriListeleOperationCompleted
            End If
            ' The parameter object is placed in the request as sent; any later change to it by the
            ' caller during the call is not guarded against here.
            Me.InvokeAsync("gidenBelgeleriListele", New Object() {parametreler}, Me.gidenBelgeleriListeleOperationCompleted, userState)
        End Sub
        
        Private Sub OngidenBelgeleriListeleOperationCompleted(ByVal arg As Object)
            If (Not (Me.gidenBelgeleriListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the listing only through this event, never as a return value of
                ' the Async method.
                RaiseEvent gidenBelgeleriListeleCompleted(Me, New gidenBelgeleriListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaNoUret(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vknTckn As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal faturaKodu As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' Sends vknTckn and faturaKodu as two separate string elements, in that order.
            Dim results() As Object = Me.Invoke("faturaNoUret", New Object() {vknTckn, faturaKodu})
            ' Returns the text of the return element as received; nothing is trimmed or validated
            ' on this side.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub faturaNoUretAsync(ByVal vknTckn As String, ByVal faturaKodu As String)
            ' Forwards without a userState.
            Me.faturaNoUretAsync(vknTckn, faturaKodu, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub faturaNoUretAsync(ByVal vknTckn As String, ByVal faturaKodu As String, ByVal userState As Object)
            If (Me.faturaNoUretOperationCompleted Is Nothing) Then
                Me.faturaNoUretOperationCompleted = AddressOf Me.OnfaturaNoUretOperationCompleted
            End If
            ' The generated string reaches the caller only through faturaNoUretCompleted.
            Me.InvokeAsync("faturaNoUret", New Object() {vknTckn, faturaKodu}, Me.faturaNoUretOperationCompleted, userState)
        End Sub
        
        Private Sub OnfaturaNoUretOperationCompleted(ByVal arg As Object)
            If (Not (Me.faturaNoUretCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' If no handler is attached when the call completes, the string produced by the
                ' service is discarded.
                RaiseEvent faturaNoUretCompleted(Me, New faturaNoUretCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gidenBelgeleriListelePortal(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal parametreler As gidenBelgeleriListelePortalParametreleri) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType()
            ' Same request pattern as gidenBelgeleriListele, but the single argument is a
            ' gidenBelgeleriListelePortalParametreleri, so the two operations cannot take each
            ' other's parameter objects.
            Dim results() As Object = Me.Invoke("gidenBelgeleriListelePortal", New Object() {parametreler})
            ' As with the non-portal listing, the repeated return elements become an array of
            ' serviceReturnType.
            Return CType(results(0),serviceReturnType())
        End Function
        
        '''<remarks/>
        Public Overloads Sub gidenBelgeleriListelePortalAsync(ByVal parametreler As gidenBelgeleriListelePortalParametreleri)
            ' Forwards with a Nothing userState.
            Me.gidenBelgeleriListelePortalAsync(parametreler, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub gidenBelgeleriListelePortalAsync(ByVal parametreler As gidenBelgeleriListelePortalParametreleri, ByVal userState As Object)
            If (Me.gidenBelgeleriListelePortalOperationCompleted Is Nothing) Then
                Me.gidenBelgeleriListelePortalOperationCompleted = AddressOf Me.OngidenBelgeleriListelePortalOperationCompleted
            End If
            ' Returns immediately; the result array arrives through
            ' gidenBelgeleriListelePortalCompleted.
            Me.InvokeAsync("gidenBelgeleriListelePortal", New Object() {parametreler}, Me.gidenBelgeleriListelePortalOperationCompleted, userState)
        End Sub
        
        Private Sub OngidenBelgeleriListelePortalOperationCompleted(ByVal arg As Object)
            If (Not (Me.gidenBelgeleriListelePortalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed along so a handler can tell success,
                ' failure and cancellation apart.
                RaiseEvent gidenBelgeleriListelePortalCompleted(Me, New gidenBelgeleriListelePortalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cokluGidenBelgeDurumSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal parametreler As gidenBelgeDurumParametreleri) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType()
            ' Takes the same gidenBelgeDurumParametreleri type as gidenBelgeDurumSorgulaExt, but
            ' returns an array of serviceReturnType rather than one. vergiTcKimlikNo is sent as
            ' its own element before parametreler.
            Dim results() As Object = Me.Invoke("cokluGidenBelgeDurumSorgula", New Object() {vergiTcKimlikNo, parametreler})
            ' The cast targets serviceReturnType(), matching the array return declared on this
            ' method.
            Return CType(results(0),serviceReturnType())
        End Function
        
        '''<remarks/>
        Public Overloads Sub cokluGidenBelgeDurumSorgulaAsync(ByVal vergiTcKimlikNo As String, ByVal parametreler As gidenBelgeDurumParametreleri)
            ' Forwards with no userState.
            Me.cokluGidenBelgeDurumSorgulaAsync(vergiTcKimlikNo, parametreler, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub cokluGidenBelgeDurumSorgulaAsync(ByVal vergiTcKimlikNo As String, ByVal parametreler As gidenBelgeDurumParametreleri, ByVal userState As Object)
            If (Me.cokluGidenBelgeDurumSorgulaOperationCompleted Is Nothing) Then
                Me.cokluGidenBelgeDurumSorgulaOperationCompleted = AddressOf Me.OncokluGidenBelgeDurumSorgulaOperationCompleted
            End If
            ' vergiTcKimlikNo precedes parametreler in the array, matching the blocking method's
            ' parameter order.
            Me.InvokeAsync("cokluGidenBelgeDurumSorgula", New Object() {vergiTcKimlikNo, parametreler}, Me.cokluGidenBelgeDurumSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OncokluGidenBelgeDurumSorgulaOperationCompleted(ByVal arg As Object)
            If (Not (Me.cokluGidenBelgeDurumSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completed arguments carry the array result; a handler should check Error
                ' before using it.
                RaiseEvent cokluGidenBelgeDurumSorgulaCompleted(Me, New cokluGidenBelgeDurumSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gidenBelgeDurumSorgulaExt(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal parametreler As gidenBelgeDurumParametreleri) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType
            ' Same arguments as cokluGidenBelgeDurumSorgula, yet the return is a single
            ' serviceReturnType. Code copied between the two must keep that difference.
            Dim results() As Object = Me.Invoke("gidenBelgeDurumSorgulaExt", New Object() {vergiTcKimlikNo, parametreler})
            ' Here results(0) is cast to the element type, not to an array as in
            ' cokluGidenBelgeDurumSorgula.
            Return CType(results(0),serviceReturnType)
        End Function
        
        '''<remarks/>
        Public Overloads Sub gidenBelgeDurumSorgulaExtAsync(ByVal vergiTcKimlikNo As String, ByVal parametreler As gidenBelgeDurumParametreleri)
            ' Forwards with a Nothing userState.
            Me.gidenBelgeDurumSorgulaExtAsync(vergiTcKimlikNo, parametreler, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub gidenBelgeDurumSorgulaExtAsync(ByVal vergiTcKimlikNo As String, ByVal parametreler As gidenBelgeDurumParametreleri, ByVal userState As Object)
            If (Me.gidenBelgeDurumSorgulaExtOperationCompleted Is Nothing) Then
                Me.gidenBelgeDurumSorgulaExtOperationCompleted = AddressOf Me.OngidenBelgeDurumSorgulaExtOperationCompleted
            End If
            ' The same two arguments as the blocking call, in the same order.
            Me.InvokeAsync("gidenBelgeDurumSorgulaExt", New Object() {vergiTcKimlikNo, parametreler}, Me.gidenBelgeDurumSorgulaExtOperationCompleted, userState)
        End Sub
        
        Private Sub OngidenBelgeDurumSorgulaExtOperationCompleted(ByVal arg As Object)
            If (Not (Me.gidenBelgeDurumSorgulaExtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The single serviceReturnType travels inside Results, together with the error and
                ' cancellation state.
                RaiseEvent gidenBelgeDurumSorgulaExtCompleted(Me, New gidenBelgeDurumSorgulaExtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gidenBelgeDurumSorgulaPortal(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal parametreler As gidenBelgelerDurumSorgulaPortalParametreleri) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType()
            ' The parameter type is gidenBelgelerDurumSorgulaPortalParametreleri, whose spelling
            ' differs from the operation name; both are used exactly as written.
            Dim results() As Object = Me.Invoke("gidenBelgeDurumSorgulaPortal", New Object() {parametreler})
            ' The response is cast to an array of serviceReturnType, like the other portal listing
            ' call.
            Return CType(results(0),serviceReturnType())
        End Function
        
        '''<remarks/>
        Public Overloads Sub gidenBelgeDurumSorgulaPortalAsync(ByVal parametreler As gidenBelgelerDurumSorgulaPortalParametreleri)
            ' Forwards with a Nothing userState, so CancelAsync cannot single this call out.
            Me.gidenBelgeDurumSorgulaPortalAsync(parametreler, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub gidenBelgeDurumSorgulaPortalAsync(ByVal parametreler As gidenBelgelerDurumSorgulaPortalParametreleri, ByVal userState As Object)
            ' The callback is created once and reused, as in the other operations.
            If (Me.gidenBelgeDurumSorgulaPortalOperationCompleted Is Nothing) Then
                Me.gidenBelgeDurumSorgulaPortalOperationCompleted = AddressOf Me.OngidenBelgeDurumSorgulaPortalOperationCompleted
            End If
            ' Returns immediately; the array of serviceReturnType is delivered only through the
            ' completion callback held in gidenBelgeDurumSorgulaPortalOperationCompleted.
            Me.InvokeAsync("gidenBelgeDurumSorgulaPortal", New Object() {parametreler}, Me.gidenBelgeDurumSorgulaPortalOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
