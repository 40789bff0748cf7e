' Sends calls to a SOAP web service over HTTP, with one group of four members for each remote
' operation: a blocking function, two asynchronous overloads and a private completion callback.
' Each blocking function packs its arguments, in declared order, into an object array and passes
' it to the inherited Invoke along with the operation name. It then casts the returned array's
' elements back to the declared types. Each short asynchronous overload forwards to the overload
' that takes userState; that overload lazily caches a callback delegate and starts InvokeAsync.
' When the call ends, the callback wraps the base class's completion data in an operation-specific
' args object and raises that operation's event, but only if a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace tr.com.efinans.earsivconnector
    
    Partial Public Class EarsivWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function raporBolumBilgisiAl(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal bolumRaporNo As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Invoke serializes the array as the wrapped request body and blocks until the
            ' response arrives. It throws, rather than returning, on a SOAP fault or a transport
            ' failure. The string must equal this function's own name, because the base class
            ' looks up the method's SOAP metadata by that name.
            Dim results() As Object = Me.Invoke("raporBolumBilgisiAl", New Object() {bolumRaporNo})
            ' Element 0 holds the deserialized response element named return. If that element
            ' deserializes to Nothing, the cast passes Nothing through to the caller.
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub raporBolumBilgisiAlAsync(ByVal bolumRaporNo As String)
            ' The result arrives through the completion event with UserState set to Nothing, so
            ' callers running several of these calls at once cannot match results to requests; use
            ' the other overload to tag each call.
            Me.raporBolumBilgisiAlAsync(bolumRaporNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub raporBolumBilgisiAlAsync(ByVal bolumRaporNo As String, ByVal userState As Object)
            ' The delegate is built only on the first asynchronous call on this client instance
            ' and reused afterwards, so every pending call of this operation shares one callback.
            If (Me.raporBolumBilgisiAlOperationCompleted Is Nothing) Then
                Me.raporBolumBilgisiAlOperationCompleted = AddressOf Me.OnraporBolumBilgisiAlOperationCompleted
            End If
            ' InvokeAsync returns at once. Later the callback receives an InvokeCompletedEventArgs
            ' with the result array, any error, the cancelled flag and this userState unchanged.
            Me.InvokeAsync("raporBolumBilgisiAl", New Object() {bolumRaporNo}, Me.raporBolumBilgisiAlOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished asynchronous call, whether it succeeded, failed or was cancelled.
        ''' It never throws the error itself; it only forwards it.
        ''' </summary>
        Private Sub OnraporBolumBilgisiAlOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the event is Nothing while no handler is attached, and
            ' in that case the outcome, including any error, is discarded without notice.
            If (Not (Me.raporBolumBilgisiAlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args object,
                ' so handlers should check Error and Cancelled before reading the result.
                RaiseEvent raporBolumBilgisiAlCompleted(Me, New raporBolumBilgisiAlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function topluFaturaPaketDosyaGonder(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal paketDosyasiZip As belge) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Both arguments share one array, so the string and the belge object are serialized as
            ' sibling unqualified request elements in exactly this order; swapping them changes
            ' which element each value lands in.
            Dim results() As Object = Me.Invoke("topluFaturaPaketDosyaGonder", New Object() {input, paketDosyasiZip})
            ' The single response element named return comes back at index 0 and is cast to
            ' earsivServiceResult.
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub topluFaturaPaketDosyaGonderAsync(ByVal input As String, ByVal paketDosyasiZip As belge)
            ' Forwards with Nothing as userState, so the completion event cannot tell this call
            ' apart from other concurrent uploads.
            Me.topluFaturaPaketDosyaGonderAsync(input, paketDosyasiZip, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub topluFaturaPaketDosyaGonderAsync(ByVal input As String, ByVal paketDosyasiZip As belge, ByVal userState As Object)
            ' Lazily creates the shared completion delegate; later calls skip this and reuse it.
            If (Me.topluFaturaPaketDosyaGonderOperationCompleted Is Nothing) Then
                Me.topluFaturaPaketDosyaGonderOperationCompleted = AddressOf Me.OntopluFaturaPaketDosyaGonderOperationCompleted
            End If
            ' The array passed here must list input before paketDosyasiZip, matching the
            ' synchronous function, so both paths send the same request shape.
            Me.InvokeAsync("topluFaturaPaketDosyaGonder", New Object() {input, paketDosyasiZip}, Me.topluFaturaPaketDosyaGonderOperationCompleted, userState)
        End Sub
        
        Private Sub OntopluFaturaPaketDosyaGonderOperationCompleted(ByVal arg As Object)
            ' No handler attached means the upload's result and any error are dropped.
            If (Not (Me.topluFaturaPaketDosyaGonderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The base completion data is rewrapped so handlers receive it under this
                ' operation's own event and args type.
                RaiseEvent topluFaturaPaketDosyaGonderCompleted(Me, New topluFaturaPaketDosyaGonderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function topluFaturaPaketDosyasiSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef [return] As earsivServiceResult) As <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> belge
            ' Only input goes into the request. The ByRef [return] parameter is filled solely from
            ' the response, so any value the caller placed in it is never sent.
            Dim results() As Object = Me.Invoke("topluFaturaPaketDosyasiSorgula", New Object() {input})
            ' The response carries two parts. Invoke places the function's own return value (the
            ' output element) at index 0 and out parameters after it, so the element named return
            ' is found at index 1.
            [return] = CType(results(1),earsivServiceResult)
            ' Both assignments run only after Invoke succeeds, so if Invoke throws, the caller's
            ' ByRef argument keeps whatever it held before the call.
            Return CType(results(0),belge)
        End Function
        
        '''<remarks/>
        Public Overloads Sub topluFaturaPaketDosyasiSorgulaAsync(ByVal input As String)
            ' Passes Nothing as userState, leaving the completion event with no tag to match it to
            ' its request.
            Me.topluFaturaPaketDosyasiSorgulaAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub topluFaturaPaketDosyasiSorgulaAsync(ByVal input As String, ByVal userState As Object)
            ' Creates the callback delegate only once and caches it for every later call of this
            ' query.
            If (Me.topluFaturaPaketDosyasiSorgulaOperationCompleted Is Nothing) Then
                Me.topluFaturaPaketDosyasiSorgulaOperationCompleted = AddressOf Me.OntopluFaturaPaketDosyasiSorgulaOperationCompleted
            End If
            ' The asynchronous request carries only input, like the synchronous one. Both output
            ' parts arrive later inside the completion args' result array.
            Me.InvokeAsync("topluFaturaPaketDosyasiSorgula", New Object() {input}, Me.topluFaturaPaketDosyasiSorgulaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the query. It forwards both returned parts, still packed in the
        ''' base class's array, to the typed args object.
        ''' </summary>
        Private Sub OntopluFaturaPaketDosyasiSorgulaOperationCompleted(ByVal arg As Object)
            ' If nothing subscribes to the event, the query result is lost.
            If (Not (Me.topluFaturaPaketDosyasiSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object receives the raw results array, so the same index layout
                ' (output at 0, return at 1) applies there.
                RaiseEvent topluFaturaPaketDosyasiSorgulaCompleted(Me, New topluFaturaPaketDosyasiSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function topluFaturaPaketSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef [return] As earsivServiceResult) As <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> belge
            ' Sends a single input element. The ByRef [return] argument is an out value that this
            ' call overwrites.
            Dim results() As Object = Me.Invoke("topluFaturaPaketSorgula", New Object() {input})
            ' Index 1 holds the second response part, the element named return, because out values
            ' follow the main return value in Invoke's array.
            [return] = CType(results(1),earsivServiceResult)
            ' Index 0 holds the output element, cast to belge and returned. On a fault, Invoke
            ' throws before either line runs.
            Return CType(results(0),belge)
        End Function
        
        '''<remarks/>
        Public Overloads Sub topluFaturaPaketSorgulaAsync(ByVal input As String)
            ' Short form that passes Nothing for userState.
            Me.topluFaturaPaketSorgulaAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub topluFaturaPaketSorgulaAsync(ByVal input As String, ByVal userState As Object)
            ' The cached delegate avoids allocating a new callback for each asynchronous query.
            If (Me.topluFaturaPaketSorgulaOperationCompleted Is Nothing) Then
                Me.topluFaturaPaketSorgulaOperationCompleted = AddressOf Me.OntopluFaturaPaketSorgulaOperationCompleted
            End If
            ' Starts the call without blocking; the outcome is reported only through the
            ' completion event.
            Me.InvokeAsync("topluFaturaPaketSorgula", New Object() {input}, Me.topluFaturaPaketSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OntopluFaturaPaketSorgulaOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.topluFaturaPaketSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on unchanged, so a failed query still raises the
                ' event rather than throwing here.
                RaiseEvent topluFaturaPaketSorgulaCompleted(Me, New topluFaturaPaketSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function topluFaturaPaketOnayla(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' One string goes out, and one earsivServiceResult named return comes back at index 0.
            Dim results() As Object = Me.Invoke("topluFaturaPaketOnayla", New Object() {input})
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub topluFaturaPaketOnaylaAsync(ByVal input As String)
            ' Uses Nothing as userState.
            Me.topluFaturaPaketOnaylaAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub topluFaturaPaketOnaylaAsync(ByVal input As String, ByVal userState As Object)
            ' The delegate field stays set for the life of the client, so this check succeeds only
            ' on the first asynchronous call.
            If (Me.topluFaturaPaketOnaylaOperationCompleted Is Nothing) Then
                Me.topluFaturaPaketOnaylaOperationCompleted = AddressOf Me.OntopluFaturaPaketOnaylaOperationCompleted
            End If
            ' The same operation name as the synchronous function is required here, so that
            ' InvokeAsync finds the same SOAP metadata.
            Me.InvokeAsync("topluFaturaPaketOnayla", New Object() {input}, Me.topluFaturaPaketOnaylaOperationCompleted, userState)
        End Sub
        
        Private Sub OntopluFaturaPaketOnaylaOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the confirmation's outcome, success or failure, is not
            ' reported anywhere.
            If (Not (Me.topluFaturaPaketOnaylaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in this operation's args type and raises the event.
                RaiseEvent topluFaturaPaketOnaylaCompleted(Me, New topluFaturaPaketOnaylaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function kontorBilgisiGetir(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vknTckn As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal kontorTipi As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal kontorBirimi As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' The three strings are serialized in array order as vknTckn, kontorTipi,
            ' kontorBirimi, so the array order must stay in step with the parameter list.
            Dim results() As Object = Me.Invoke("kontorBilgisiGetir", New Object() {vknTckn, kontorTipi, kontorBirimi})
            ' The response's return element is at index 0.
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub kontorBilgisiGetirAsync(ByVal vknTckn As String, ByVal kontorTipi As String, ByVal kontorBirimi As String)
            ' Forwards all three strings unchanged, with Nothing as userState.
            Me.kontorBilgisiGetirAsync(vknTckn, kontorTipi, kontorBirimi, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub kontorBilgisiGetirAsync(ByVal vknTckn As String, ByVal kontorTipi As String, ByVal kontorBirimi As String, ByVal userState As Object)
            ' Builds the shared completion delegate on first use.
            If (Me.kontorBilgisiGetirOperationCompleted Is Nothing) Then
                Me.kontorBilgisiGetirOperationCompleted = AddressOf Me.OnkontorBilgisiGetirOperationCompleted
            End If
            ' The argument order here must match the synchronous call's array, or the service
            ' receives the values under the wrong element names.
            Me.InvokeAsync("kontorBilgisiGetir", New Object() {vknTckn, kontorTipi, kontorBirimi}, Me.kontorBilgisiGetirOperationCompleted, userState)
        End Sub
        
        Private Sub OnkontorBilgisiGetirOperationCompleted(ByVal arg As Object)
            ' The callback does nothing unless the event has a handler.
            If (Not (Me.kontorBilgisiGetirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the typed args and must check Error before using the result.
                RaiseEvent kontorBilgisiGetirCompleted(Me, New kontorBilgisiGetirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaOnizleme(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal fatura As belge, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef [return] As earsivServiceResult) As <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> belge
            ' Sends input and the fatura document together. Only these two travel in the request;
            ' [return] is filled from the response.
            Dim results() As Object = Me.Invoke("faturaOnizleme", New Object() {input, fatura})
            ' Index 1 is the element named return, which Invoke places after the main output
            ' value.
            [return] = CType(results(1),earsivServiceResult)
            ' Index 0 is the output element, returned as belge. If Invoke throws, the ByRef
            ' argument is left untouched.
            Return CType(results(0),belge)
        End Function
        
        '''<remarks/>
        Public Overloads Sub faturaOnizlemeAsync(ByVal input As String, ByVal fatura As belge)
            ' Forwards with Nothing as userState.
            Me.faturaOnizlemeAsync(input, fatura, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub faturaOnizlemeAsync(ByVal input As String, ByVal fatura As belge, ByVal userState As Object)
            ' Lazily creates and caches the callback delegate for this operation.
            If (Me.faturaOnizlemeOperationCompleted Is Nothing) Then
                Me.faturaOnizlemeOperationCompleted = AddressOf Me.OnfaturaOnizlemeOperationCompleted
            End If
            ' Asynchronous form of the same two-element request. Both response parts reach the
            ' handler through the args' result array.
            Me.InvokeAsync("faturaOnizleme", New Object() {input, fatura}, Me.faturaOnizlemeOperationCompleted, userState)
        End Sub
        
        Private Sub OnfaturaOnizlemeOperationCompleted(ByVal arg As Object)
            ' An unsubscribed event means the result is dropped.
            If (Not (Me.faturaOnizlemeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data, including any error or cancellation, in the typed
                ' args.
                RaiseEvent faturaOnizlemeCompleted(Me, New faturaOnizlemeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function efaturaKullanicisi(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' One string element goes out, and a single Boolean element named return comes back.
            Dim results() As Object = Me.Invoke("efaturaKullanicisi", New Object() {vergiTcKimlikNo})
            ' With Option Strict Off, CType turns a Nothing result into False instead of throwing,
            ' so an empty result reads the same as a negative answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub efaturaKullanicisiAsync(ByVal vergiTcKimlikNo As String)
            ' Passes Nothing as userState.
            Me.efaturaKullanicisiAsync(vergiTcKimlikNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub efaturaKullanicisiAsync(ByVal vergiTcKimlikNo As String, ByVal userState As Object)
            ' The callback delegate is created once and reused by every later call.
            If (Me.efaturaKullanicisiOperationCompleted Is Nothing) Then
                Me.efaturaKullanicisiOperationCompleted = AddressOf Me.OnefaturaKullanicisiOperationCompleted
            End If
            ' Starts the check without blocking the caller.
            Me.InvokeAsync("efaturaKullanicisi", New Object() {vergiTcKimlikNo}, Me.efaturaKullanicisiOperationCompleted, userState)
        End Sub
        
        Private Sub OnefaturaKullanicisiOperationCompleted(ByVal arg As Object)
            ' The check's outcome is reported only when a handler is attached.
            If (Not (Me.efaturaKullanicisiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean stays boxed inside the results array that is handed to the typed
                ' args object.
                RaiseEvent efaturaKullanicisiCompleted(Me, New efaturaKullanicisiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function efaturaKullanicisiKontrol(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' Same single-string, single-Boolean request and response shape as the check above,
            ' but under a different operation name.
            Dim results() As Object = Me.Invoke("efaturaKullanicisiKontrol", New Object() {input})
            ' A Nothing result converts to False here as well, so a caller cannot tell a missing
            ' value apart from a false answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub efaturaKullanicisiKontrolAsync(ByVal input As String)
            ' Forwards with Nothing as userState.
            Me.efaturaKullanicisiKontrolAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub efaturaKullanicisiKontrolAsync(ByVal input As String, ByVal userState As Object)
            ' Creates the shared completion delegate on the first asynchronous call only.
            If (Me.efaturaKullanicisiKontrolOperationCompleted Is Nothing) Then
                Me.efaturaKullanicisiKontrolOperationCompleted = AddressOf Me.OnefaturaKullanicisiKontrolOperationCompleted
            End If
            ' Issues the request asynchronously; the result arrives in the completion event.
            Me.InvokeAsync("efaturaKullanicisiKontrol", New Object() {input}, Me.efaturaKullanicisiKontrolOperationCompleted, userState)
        End Sub
        
        Private Sub OnefaturaKullanicisiKontrolOperationCompleted(ByVal arg As Object)
            ' Without a handler, the result and any error are ignored.
            If (Not (Me.efaturaKullanicisiKontrolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled pass through, so handlers see failures as data rather than
                ' exceptions.
                RaiseEvent efaturaKullanicisiKontrolCompleted(Me, New efaturaKullanicisiKontrolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function eFaturaKayitliKullaniciListele(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal kayitZamani As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> eFaturaKullanici()
            ' kayitZamani is sent as a plain string, so the client applies no date formatting or
            ' validation before it reaches the service.
            Dim results() As Object = Me.Invoke("eFaturaKayitliKullaniciListele", New Object() {kayitZamani})
            ' The reply is cast to an array of eFaturaKullanici. A Nothing result stays Nothing
            ' through the cast, so callers should check for it before looping.
            Return CType(results(0),eFaturaKullanici())
        End Function
        
        '''<remarks/>
        Public Overloads Sub eFaturaKayitliKullaniciListeleAsync(ByVal kayitZamani As String)
            ' Short overload that passes Nothing as userState.
            Me.eFaturaKayitliKullaniciListeleAsync(kayitZamani, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub eFaturaKayitliKullaniciListeleAsync(ByVal kayitZamani As String, ByVal userState As Object)
            ' Caches the callback delegate so repeated listing calls reuse it.
            If (Me.eFaturaKayitliKullaniciListeleOperationCompleted Is Nothing) Then
                Me.eFaturaKayitliKullaniciListeleOperationCompleted = AddressOf Me.OneFaturaKayitliKullaniciListeleOperationCompleted
            End If
            ' The single-element request matches the synchronous call; the array arrives later
            ' inside the completion args.
            Me.InvokeAsync("eFaturaKayitliKullaniciListele", New Object() {kayitZamani}, Me.eFaturaKayitliKullaniciListeleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the listing call. The user array is passed on still boxed inside
        ''' the base results array.
        ''' </summary>
        Private Sub OneFaturaKayitliKullaniciListeleOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the returned list is discarded.
            If (Not (Me.eFaturaKayitliKullaniciListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in the listing's own args type, so handlers get the
                ' typed array.
                RaiseEvent eFaturaKayitliKullaniciListeleCompleted(Me, New eFaturaKayitliKullaniciListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
