' Acts as the client side of a SOAP web service. Each remote operation has a blocking function, a
' pair of asynchronous overloads and a private completion handler, all built on the
' SoapHttpClientProtocol base. A blocking call packs its arguments into an object array in
' declaration order, passes it to Invoke with the operation name, and casts the first element of
' the returned array to the declared type. An asynchronous call creates its callback delegate on
' first use, caches it in a per-operation field, and hands it to InvokeAsync. When the call ends,
' the handler wraps the outcome in a typed event-args object and raises the matching event. Option
' Strict Off allows implicit narrowing and late binding in the file, but every result here is
' converted with an explicit CType.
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
        ''' Completion callback for the portal status query. InvokeAsync calls it with an
        ''' InvokeCompletedEventArgs boxed as Object once the request finishes, fails or is
        ''' cancelled. The test on the event's hidden backing field skips building event args when
        ''' no handler is attached, so a call with no subscriber completes silently and its result
        ''' or error is dropped.
        ''' </summary>
        Private Sub OngidenBelgeDurumSorgulaPortalOperationCompleted(ByVal arg As Object)
            If (Not (Me.gidenBelgeDurumSorgulaPortalCompletedEvent) Is Nothing) Then
                ' The cast is direct, so any argument other than the InvokeCompletedEventArgs that
                ' InvokeAsync supplies would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged, so handlers
                ' should test Error and Cancelled before they use the outcome.
                RaiseEvent gidenBelgeDurumSorgulaPortalCompleted(Me, New gidenBelgeDurumSorgulaPortalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding with an empty SOAPAction. The request becomes one
        ''' wrapper element in the service namespace. Each parameter has no explicit element name,
        ''' so it is written as an unqualified child named after the parameter itself. Renaming a
        ''' parameter therefore changes the wire format.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gidenBelgeDurumSorgulaEttn(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ettn As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> gidenBelgeDurum
            ' The array order must match this method's parameter order, because Invoke serializes
            ' the values by position against the method's signature. A SOAP fault from the server
            ' surfaces here as a SoapException, and a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("gidenBelgeDurumSorgulaEttn", New Object() {vergiTcKimlikNo, ettn})
            ' The response has no out parameters, so the single return value sits at index 0. If
            ' it is Nothing, CType passes Nothing through for this reference type.
            Return CType(results(0),gidenBelgeDurum)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state, so the completions of overlapping calls started
        ''' through this overload cannot be told apart by UserState.
        ''' </summary>
        Public Overloads Sub gidenBelgeDurumSorgulaEttnAsync(ByVal vergiTcKimlikNo As String, ByVal ettn As String)
            Me.gidenBelgeDurumSorgulaEttnAsync(vergiTcKimlikNo, ettn, Nothing)
        End Sub
        
        Public Overloads Sub gidenBelgeDurumSorgulaEttnAsync(ByVal vergiTcKimlikNo As String, ByVal ettn As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused for every later call of
            ' this operation. The Nothing check avoids allocating a new delegate on each call.
            If (Me.gidenBelgeDurumSorgulaEttnOperationCompleted Is Nothing) Then
                Me.gidenBelgeDurumSorgulaEttnOperationCompleted = AddressOf Me.OngidenBelgeDurumSorgulaEttnOperationCompleted
            End If
            ' Returns without waiting. The base class captures the caller's synchronization
            ' context, so the completion handler, and with it the event, normally runs on the
            ' thread that started the call, for example a UI thread.
            Me.InvokeAsync("gidenBelgeDurumSorgulaEttn", New Object() {vergiTcKimlikNo, ettn}, Me.gidenBelgeDurumSorgulaEttnOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the ETTN query event with the outcome of the asynchronous call, or does nothing
        ''' when no handler is attached.
        ''' </summary>
        Private Sub OngidenBelgeDurumSorgulaEttnOperationCompleted(ByVal arg As Object)
            If (Not (Me.gidenBelgeDurumSorgulaEttnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gidenBelgeDurumSorgulaEttnCompleted(Me, New gidenBelgeDurumSorgulaEttnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same wrapped literal binding. The three string parameters become sibling
        ''' elements named vergiTcKimlikNo, belgeNo and urun, in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gidenBelgeDurumSorgulaBelgeNo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal urun As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> gidenBelgeDurum
            ' A Nothing string keeps its slot in the array. Because IsNullable is left false, the
            ' serializer omits that element from the request instead of sending it empty.
            Dim results() As Object = Me.Invoke("gidenBelgeDurumSorgulaBelgeNo", New Object() {vergiTcKimlikNo, belgeNo, urun})
            Return CType(results(0),gidenBelgeDurum)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state to the four-argument overload.
        ''' </summary>
        Public Overloads Sub gidenBelgeDurumSorgulaBelgeNoAsync(ByVal vergiTcKimlikNo As String, ByVal belgeNo As String, ByVal urun As String)
            Me.gidenBelgeDurumSorgulaBelgeNoAsync(vergiTcKimlikNo, belgeNo, urun, Nothing)
        End Sub
        
        Public Overloads Sub gidenBelgeDurumSorgulaBelgeNoAsync(ByVal vergiTcKimlikNo As String, ByVal belgeNo As String, ByVal urun As String, ByVal userState As Object)
            ' The callback is cached on first use, as for every other operation here, so each call
            ' reuses the same delegate.
            If (Me.gidenBelgeDurumSorgulaBelgeNoOperationCompleted Is Nothing) Then
                Me.gidenBelgeDurumSorgulaBelgeNoOperationCompleted = AddressOf Me.OngidenBelgeDurumSorgulaBelgeNoOperationCompleted
            End If
            ' The argument array has three slots for three parameters, and its order must stay
            ' aligned with the signature of gidenBelgeDurumSorgulaBelgeNo.
            Me.InvokeAsync("gidenBelgeDurumSorgulaBelgeNo", New Object() {vergiTcKimlikNo, belgeNo, urun}, Me.gidenBelgeDurumSorgulaBelgeNoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the event only when a handler exists. Otherwise the outcome of the belgeNo query
        ''' is discarded.
        ''' </summary>
        Private Sub OngidenBelgeDurumSorgulaBelgeNoOperationCompleted(ByVal arg As Object)
            If (Not (Me.gidenBelgeDurumSorgulaBelgeNoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gidenBelgeDurumSorgulaBelgeNoCompleted(Me, New gidenBelgeDurumSorgulaBelgeNoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Differs from gidenBelgeDurumSorgulaEttn only in the operation name and in the second
        ''' element, yerelBelgeNo. Both return gidenBelgeDurum.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gidenBelgeDurumSorgulaYerelBelgeNo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal yerelBelgeNo As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> gidenBelgeDurum
            ' The string passed to Invoke must equal the name of this method, because Invoke looks
            ' up this method's serialization metadata by that string.
            Dim results() As Object = Me.Invoke("gidenBelgeDurumSorgulaYerelBelgeNo", New Object() {vergiTcKimlikNo, yerelBelgeNo})
            Return CType(results(0),gidenBelgeDurum)
        End Function
        
        Public Overloads Sub gidenBelgeDurumSorgulaYerelBelgeNoAsync(ByVal vergiTcKimlikNo As String, ByVal yerelBelgeNo As String)
            ' Overload without user state, forwarding Nothing.
            Me.gidenBelgeDurumSorgulaYerelBelgeNoAsync(vergiTcKimlikNo, yerelBelgeNo, Nothing)
        End Sub
        
        Public Overloads Sub gidenBelgeDurumSorgulaYerelBelgeNoAsync(ByVal vergiTcKimlikNo As String, ByVal yerelBelgeNo As String, ByVal userState As Object)
            ' The lazily created delegate is shared by all asynchronous calls of this operation on
            ' this proxy.
            If (Me.gidenBelgeDurumSorgulaYerelBelgeNoOperationCompleted Is Nothing) Then
                Me.gidenBelgeDurumSorgulaYerelBelgeNoOperationCompleted = AddressOf Me.OngidenBelgeDurumSorgulaYerelBelgeNoOperationCompleted
            End If
            ' The two values are sent in the same order as in the blocking call.
            Me.InvokeAsync("gidenBelgeDurumSorgulaYerelBelgeNo", New Object() {vergiTcKimlikNo, yerelBelgeNo}, Me.gidenBelgeDurumSorgulaYerelBelgeNoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the raw completion data in the operation's own event-args type so subscribers
        ''' receive a typed result.
        ''' </summary>
        Private Sub OngidenBelgeDurumSorgulaYerelBelgeNoOperationCompleted(ByVal arg As Object)
            If (Not (Me.gidenBelgeDurumSorgulaYerelBelgeNoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gidenBelgeDurumSorgulaYerelBelgeNoCompleted(Me, New gidenBelgeDurumSorgulaYerelBelgeNoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single complex gelenBelgeParametreleri object. XmlSerializer writes it as one
        ''' parametreler element with its own child elements, so the whole query travels in that
        ''' object rather than in separate scalar arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gelenBelgeDurumSorgulaExt(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal parametreler As gelenBelgeParametreleri) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType
            Dim results() As Object = Me.Invoke("gelenBelgeDurumSorgulaExt", New Object() {parametreler})
            ' A single serviceReturnType comes back here, whereas the listing and retrieval
            ' operations below return arrays of the same type.
            Return CType(results(0),serviceReturnType)
        End Function
        
        Public Overloads Sub gelenBelgeDurumSorgulaExtAsync(ByVal parametreler As gelenBelgeParametreleri)
            ' Forwards Nothing as the user state.
            Me.gelenBelgeDurumSorgulaExtAsync(parametreler, Nothing)
        End Sub
        
        Public Overloads Sub gelenBelgeDurumSorgulaExtAsync(ByVal parametreler As gelenBelgeParametreleri, ByVal userState As Object)
            ' The cached callback delegate is created once and reused.
            If (Me.gelenBelgeDurumSorgulaExtOperationCompleted Is Nothing) Then
                Me.gelenBelgeDurumSorgulaExtOperationCompleted = AddressOf Me.OngelenBelgeDurumSorgulaExtOperationCompleted
            End If
            ' The parameter object is the only entry in the argument array.
            Me.InvokeAsync("gelenBelgeDurumSorgulaExt", New Object() {parametreler}, Me.gelenBelgeDurumSorgulaExtOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event with the completion data, or skips it when no handler is
        ''' attached.
        ''' </summary>
        Private Sub OngelenBelgeDurumSorgulaExtOperationCompleted(ByVal arg As Object)
            If (Not (Me.gelenBelgeDurumSorgulaExtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gelenBelgeDurumSorgulaExtCompleted(Me, New gelenBelgeDurumSorgulaExtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same input object as gelenBelgeDurumSorgulaExt. Here the return element
        ''' repeats, and XmlSerializer collects every occurrence into a serviceReturnType array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gelenBelgeleriListeleExt(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal parametreler As gelenBelgeParametreleri) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType()
            Dim results() As Object = Me.Invoke("gelenBelgeleriListeleExt", New Object() {parametreler})
            ' The cast must be to the array type, because results(0) holds the whole array;
            ' casting to a single serviceReturnType would fail at run time.
            Return CType(results(0),serviceReturnType())
        End Function
        
        Public Overloads Sub gelenBelgeleriListeleExtAsync(ByVal parametreler As gelenBelgeParametreleri)
            ' Forwards Nothing as the user state.
            Me.gelenBelgeleriListeleExtAsync(parametreler, Nothing)
        End Sub
        
        Public Overloads Sub gelenBelgeleriListeleExtAsync(ByVal parametreler As gelenBelgeParametreleri, ByVal userState As Object)
            ' The callback delegate is cached in its field on first use.
            If (Me.gelenBelgeleriListeleExtOperationCompleted Is Nothing) Then
                Me.gelenBelgeleriListeleExtOperationCompleted = AddressOf Me.OngelenBelgeleriListeleExtOperationCompleted
            End If
            ' Starts the listing call and returns immediately. The array result arrives later
            ' through the completed event.
            Me.InvokeAsync("gelenBelgeleriListeleExt", New Object() {parametreler}, Me.gelenBelgeleriListeleExtOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The event args receive the raw results array, which holds the serviceReturnType array at
        ''' index 0.
        ''' </summary>
        Private Sub OngelenBelgeleriListeleExtOperationCompleted(ByVal arg As Object)
            If (Not (Me.gelenBelgeleriListeleExtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gelenBelgeleriListeleExtCompleted(Me, New gelenBelgeleriListeleExtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same parameter and return shape as gelenBelgeleriListeleExt; only the operation
        ''' name sent to the server differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function yereleAktarilacakBelgeleriAlExt(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal parametreler As gelenBelgeParametreleri) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType()
            ' Like the other operations, this call relies on the operation name string matching
            ' the method name exactly.
            Dim results() As Object = Me.Invoke("yereleAktarilacakBelgeleriAlExt", New Object() {parametreler})
            ' The array cast mirrors the declared return type.
            Return CType(results(0),serviceReturnType())
        End Function
        
        Public Overloads Sub yereleAktarilacakBelgeleriAlExtAsync(ByVal parametreler As gelenBelgeParametreleri)
            ' Forwards Nothing as the user state.
            Me.yereleAktarilacakBelgeleriAlExtAsync(parametreler, Nothing)
        End Sub
        
        Public Overloads Sub yereleAktarilacakBelgeleriAlExtAsync(ByVal parametreler As gelenBelgeParametreleri, ByVal userState As Object)
            ' The callback delegate is created lazily and reused.
            If (Me.yereleAktarilacakBelgeleriAlExtOperationCompleted Is Nothing) Then
                Me.yereleAktarilacakBelgeleriAlExtOperationCompleted = AddressOf Me.OnyereleAktarilacakBelgeleriAlExtOperationCompleted
            End If
            ' Passes the same cached delegate as every earlier call, so all completions of this
            ' operation go through one handler.
            Me.InvokeAsync("yereleAktarilacakBelgeleriAlExt", New Object() {parametreler}, Me.yereleAktarilacakBelgeleriAlExtOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the completed event for this retrieval only when at least one handler is
        ''' attached.
        ''' </summary>
        Private Sub OnyereleAktarilacakBelgeleriAlExtOperationCompleted(ByVal arg As Object)
            If (Not (Me.yereleAktarilacakBelgeleriAlExtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent yereleAktarilacakBelgeleriAlExtCompleted(Me, New yereleAktarilacakBelgeleriAlExtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same input and output shape as the two preceding operations, under its own operation
        ''' name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gelenBelgeleriAlExt(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal parametreler As gelenBelgeParametreleri) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType()
            ' Sends the single parameter object and takes the serviceReturnType array from index
            ' 0.
            Dim results() As Object = Me.Invoke("gelenBelgeleriAlExt", New Object() {parametreler})
            Return CType(results(0),serviceReturnType())
        End Function
        
        Public Overloads Sub gelenBelgeleriAlExtAsync(ByVal parametreler As gelenBelgeParametreleri)
            ' Forwards Nothing as the user state.
            Me.gelenBelgeleriAlExtAsync(parametreler, Nothing)
        End Sub
        
        Public Overloads Sub gelenBelgeleriAlExtAsync(ByVal parametreler As gelenBelgeParametreleri, ByVal userState As Object)
            ' The callback delegate is cached on first use.
            If (Me.gelenBelgeleriAlExtOperationCompleted Is Nothing) Then
                Me.gelenBelgeleriAlExtOperationCompleted = AddressOf Me.OngelenBelgeleriAlExtOperationCompleted
            End If
            ' Returns at once. The result is delivered through gelenBelgeleriAlExtCompleted.
            Me.InvokeAsync("gelenBelgeleriAlExt", New Object() {parametreler}, Me.gelenBelgeleriAlExtOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Repackages the completion data into the typed args for this operation.
        ''' </summary>
        Private Sub OngelenBelgeleriAlExtOperationCompleted(ByVal arg As Object)
            If (Not (Me.gelenBelgeleriAlExtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gelenBelgeleriAlExtCompleted(Me, New gelenBelgeleriAlExtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' parametreler is an array wrapped in one parametreler element whose children are named
        ''' entry. With IsNullable false on the items, a Nothing entry in the array is left out of
        ''' the request instead of being written as a nil entry.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gelenBelgeleriAlExt2(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("entry", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal parametreler() As gelenBelgeleriAlExt2Entry) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> serviceReturnType()
            ' The array is passed as one element of the argument array, not spread out, so the
            ' object array still has exactly three slots for three parameters.
            Dim results() As Object = Me.Invoke("gelenBelgeleriAlExt2", New Object() {vergiTcKimlikNo, belgeTuru, parametreler})
            Return CType(results(0),serviceReturnType())
        End Function
        
        Public Overloads Sub gelenBelgeleriAlExt2Async(ByVal vergiTcKimlikNo As String, ByVal belgeTuru As String, ByVal parametreler() As gelenBelgeleriAlExt2Entry)
            ' Forwards Nothing as the user state.
            Me.gelenBelgeleriAlExt2Async(vergiTcKimlikNo, belgeTuru, parametreler, Nothing)
        End Sub
        
        Public Overloads Sub gelenBelgeleriAlExt2Async(ByVal vergiTcKimlikNo As String, ByVal belgeTuru As String, ByVal parametreler() As gelenBelgeleriAlExt2Entry, ByVal userState As Object)
            ' The callback delegate is created once per proxy and reused.
            If (Me.gelenBelgeleriAlExt2OperationCompleted Is Nothing) Then
                Me.gelenBelgeleriAlExt2OperationCompleted = AddressOf Me.OngelenBelgeleriAlExt2OperationCompleted
            End If
            ' The entry array goes into the third slot, matching the blocking call.
            Me.InvokeAsync("gelenBelgeleriAlExt2", New Object() {vergiTcKimlikNo, belgeTuru, parametreler}, Me.gelenBelgeleriAlExt2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the event with the serviceReturnType array result, or nothing when there are no
        ''' handlers.
        ''' </summary>
        Private Sub OngelenBelgeleriAlExt2OperationCompleted(ByVal arg As Object)
            If (Not (Me.gelenBelgeleriAlExt2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gelenBelgeleriAlExt2Completed(Me, New gelenBelgeleriAlExt2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return element is named belgeOid rather than return. The attribute on the return
        ''' value tells the serializer which element to read, so that name must match what the
        ''' server sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function belgeGonderExt(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal parametreler As gidenBelgeParametreleri) As <System.Xml.Serialization.XmlElementAttribute("belgeOid", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' The parameter object is the only argument.
            Dim results() As Object = Me.Invoke("belgeGonderExt", New Object() {parametreler})
            ' The result is a plain string, converted directly from index 0.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub belgeGonderExtAsync(ByVal parametreler As gidenBelgeParametreleri)
            ' Forwards Nothing as the user state.
            Me.belgeGonderExtAsync(parametreler, Nothing)
        End Sub
        
        Public Overloads Sub belgeGonderExtAsync(ByVal parametreler As gidenBelgeParametreleri, ByVal userState As Object)
            ' The callback delegate is cached on first use.
            If (Me.belgeGonderExtOperationCompleted Is Nothing) Then
                Me.belgeGonderExtOperationCompleted = AddressOf Me.OnbelgeGonderExtOperationCompleted
            End If
            ' Starts the send and returns immediately; the string result arrives through
            ' belgeGonderExtCompleted.
            Me.InvokeAsync("belgeGonderExt", New Object() {parametreler}, Me.belgeGonderExtOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the completed event for the send, or drops the outcome when no handler is
        ''' attached.
        ''' </summary>
        Private Sub OnbelgeGonderExtOperationCompleted(ByVal arg As Object)
            If (Not (Me.belgeGonderExtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent belgeGonderExtCompleted(Me, New belgeGonderExtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes seven scalar arguments. veri travels as base64Binary text, and because IsNullable
        ''' is true, a Nothing byte array is still written as an element marked xsi:nil instead of
        ''' being omitted. The string parameters, by contrast, are dropped when they are Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function belgeGonderWithValidate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> ByVal veri() As Byte, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeHash As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal mimeType As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeVersiyon As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> belgeGonderResp
            ' The order must be vergiTcKimlikNo, belgeTuru, belgeNo, veri, belgeHash, mimeType,
            ' belgeVersiyon. Swapping two strings here still compiles but sends each value under
            ' the wrong element.
            Dim results() As Object = Me.Invoke("belgeGonderWithValidate", New Object() {vergiTcKimlikNo, belgeTuru, belgeNo, veri, belgeHash, mimeType, belgeVersiyon})
            ' The response is a belgeGonderResp structure rather than the bare identifier that
            ' belgeGonderExt returns.
            Return CType(results(0),belgeGonderResp)
        End Function
        
        Public Overloads Sub belgeGonderWithValidateAsync(ByVal vergiTcKimlikNo As String, ByVal belgeTuru As String, ByVal belgeNo As String, ByVal veri() As Byte, ByVal belgeHash As String, ByVal mimeType As String, ByVal belgeVersiyon As String)
            ' Forwards Nothing as the user state to the eight-argument overload.
            Me.belgeGonderWithValidateAsync(vergiTcKimlikNo, belgeTuru, belgeNo, veri, belgeHash, mimeType, belgeVersiyon, Nothing)
        End Sub
        
        Public Overloads Sub belgeGonderWithValidateAsync(ByVal vergiTcKimlikNo As String, ByVal belgeTuru As String, ByVal belgeNo As String, ByVal veri() As Byte, ByVal belgeHash As String, ByVal mimeType As String, ByVal belgeVersiyon As String, ByVal userState As Object)
            ' The callback delegate is created lazily and reused for every send of this kind.
            If (Me.belgeGonderWithValidateOperationCompleted Is Nothing) Then
                Me.belgeGonderWithValidateOperationCompleted = AddressOf Me.OnbelgeGonderWithValidateOperationCompleted
            End If
            ' Must keep the same seven-slot order as the blocking call.
            Me.InvokeAsync("belgeGonderWithValidate", New Object() {vergiTcKimlikNo, belgeTuru, belgeNo, veri, belgeHash, mimeType, belgeVersiyon}, Me.belgeGonderWithValidateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the event with the belgeGonderResp outcome, or does nothing when no handler is
        ''' attached.
        ''' </summary>
        Private Sub OnbelgeGonderWithValidateOperationCompleted(ByVal arg As Object)
            If (Not (Me.belgeGonderWithValidateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent belgeGonderWithValidateCompleted(Me, New belgeGonderWithValidateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same gidenBelgeParametreleri object as belgeGonderExt but returns a
        ''' belgeGonderResp instead of a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function belgeGonderExtWithValidate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal parametreler As gidenBelgeParametreleri) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> belgeGonderResp
            ' Only the operation name distinguishes this request from belgeGonderExt on the client
            ' side.
            Dim results() As Object = Me.Invoke("belgeGonderExtWithValidate", New Object() {parametreler})
            Return CType(results(0),belgeGonderResp)
        End Function
        
        Public Overloads Sub belgeGonderExtWithValidateAsync(ByVal parametreler As gidenBelgeParametreleri)
            ' Forwards Nothing as the user state.
            Me.belgeGonderExtWithValidateAsync(parametreler, Nothing)
        End Sub
        
        Public Overloads Sub belgeGonderExtWithValidateAsync(ByVal parametreler As gidenBelgeParametreleri, ByVal userState As Object)
            ' The callback delegate is cached on first use.
            If (Me.belgeGonderExtWithValidateOperationCompleted Is Nothing) Then
                Me.belgeGonderExtWithValidateOperationCompleted = AddressOf Me.OnbelgeGonderExtWithValidateOperationCompleted
            End If
            ' Starts the call and returns immediately.
            Me.InvokeAsync("belgeGonderExtWithValidate", New Object() {parametreler}, Me.belgeGonderExtWithValidateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event only when a handler is attached.
        ''' </summary>
        Private Sub OnbelgeGonderExtWithValidateOperationCompleted(ByVal arg As Object)
            If (Not (Me.belgeGonderExtWithValidateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent belgeGonderExtWithValidateCompleted(Me, New belgeGonderExtWithValidateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the single vergiTcKimlikNo argument and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function eIrsaliyeKullanicisi(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            Dim results() As Object = Me.Invoke("eIrsaliyeKullanicisi", New Object() {vergiTcKimlikNo})
            ' CType unboxes the result. If results(0) is Nothing, CType yields False, so an empty
            ' return reads as a negative answer rather than an error.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub eIrsaliyeKullanicisiAsync(ByVal vergiTcKimlikNo As String)
            ' Forwards Nothing as the user state.
            Me.eIrsaliyeKullanicisiAsync(vergiTcKimlikNo, Nothing)
        End Sub
        
        Public Overloads Sub eIrsaliyeKullanicisiAsync(ByVal vergiTcKimlikNo As String, ByVal userState As Object)
            ' The callback delegate is created on first use and cached in its field.
            If (Me.eIrsaliyeKullanicisiOperationCompleted Is Nothing) Then
                Me.eIrsaliyeKullanicisiOperationCompleted = AddressOf Me.OneIrsaliyeKullanicisiOperationCompleted
            End If
            ' Starts the query and returns immediately; the Boolean arrives through the completion
            ' handler.
            Me.InvokeAsync("eIrsaliyeKullanicisi", New Object() {vergiTcKimlikNo}, Me.eIrsaliyeKullanicisiOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
