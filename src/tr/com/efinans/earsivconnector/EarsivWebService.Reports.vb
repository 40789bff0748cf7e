' Wraps the e-archive service's report and query operations as SOAP calls on the shared client
' proxy, each in a blocking form and an event-based asynchronous form. A blocking method passes
' its arguments to Invoke in declared order and unpacks the returned object array: slot 0 is the
' declared return value and later slots are the ByRef outputs in parameter order. Each Async
' overload with userState lazily creates and caches one completion callback per operation, then
' starts InvokeAsync. That callback wraps the framework's completion data into an
' operation-specific event-args object and raises the matching Completed event. Handlers must be
' attached before the call finishes, or the result is dropped silently.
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
        
        ''' <summary>
        ''' Completion callback for the e-mail status query. Like the other On...OperationCompleted
        ''' methods here, it runs when InvokeAsync finishes, on the context that started the call,
        ''' and always receives an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnePostaDurumSorgulaOperationCompleted(ByVal arg As Object)
            ' Checking the event's handler list first means no event-args object is built, and
            ' nothing is raised, when nobody listens.
            If (Not (Me.ePostaDurumSorgulaCompletedEvent) Is Nothing) Then
                ' The callback delegate is typed to take Object, so the concrete completion data
                ' must be cast back before its Results, Error, Cancelled and UserState can be
                ' read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged, so a SOAP
                ' fault or a transport failure reaches handlers through Error rather than as a
                ' thrown exception.
                RaiseEvent ePostaDurumSorgulaCompleted(Me, New ePostaDurumSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function servisSaglayicidanEpostaDurumSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef outputEposta As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef [return] As earsivServiceResult) As <System.Xml.Serialization.XmlElementAttribute("outputDurum", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' Invoke finds this method's SOAP metadata by the name string, so the string must
            ' match the method's own name exactly; only input is sent, because the two ByRef
            ' parameters are outputs only.
            Dim results() As Object = Me.Invoke("servisSaglayicidanEpostaDurumSorgula", New Object() {input})
            ' For this operation the response array is {outputDurum, outputEposta, return}. Slot 1
            ' therefore holds the e-mail value and goes back through the ByRef parameter.
            outputEposta = CType(results(1),String)
            ' Slot 2 holds the service result element. Callers get it through the ByRef [return]
            ' parameter, not as the function's value.
            [return] = CType(results(2),earsivServiceResult)
            ' Slot 0 is the outputDurum element, the one the return-value attribute maps, so the
            ' status string is what the function returns.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub servisSaglayicidanEpostaDurumSorgulaAsync(ByVal input As String)
            ' The short overload passes Nothing as userState, so handlers of this call see Nothing
            ' in UserState and cannot tell overlapping calls apart by it.
            Me.servisSaglayicidanEpostaDurumSorgulaAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub servisSaglayicidanEpostaDurumSorgulaAsync(ByVal input As String, ByVal userState As Object)
            ' The callback delegate is created once on first use and then reused for every later
            ' call of this operation on the same client instance.
            If (Me.servisSaglayicidanEpostaDurumSorgulaOperationCompleted Is Nothing) Then
                Me.servisSaglayicidanEpostaDurumSorgulaOperationCompleted = AddressOf Me.OnservisSaglayicidanEpostaDurumSorgulaOperationCompleted
            End If
            ' Returns at once. The outcome arrives only through
            ' servisSaglayicidanEpostaDurumSorgulaCompleted, and the same userState is handed back
            ' in the event args and can be given to CancelAsync.
            Me.InvokeAsync("servisSaglayicidanEpostaDurumSorgula", New Object() {input}, Me.servisSaglayicidanEpostaDurumSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OnservisSaglayicidanEpostaDurumSorgulaOperationCompleted(ByVal arg As Object)
            ' Raises the e-mail status event only when a handler is attached; the event args are
            ' built from the same four completion values.
            If (Not (Me.servisSaglayicidanEpostaDurumSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent servisSaglayicidanEpostaDurumSorgulaCompleted(Me, New servisSaglayicidanEpostaDurumSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function raporDurumSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal donem As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Sends donem as the only request element; a Nothing string is left out of the wrapped
            ' request element instead of being sent empty.
            Dim results() As Object = Me.Invoke("raporDurumSorgula", New Object() {donem})
            ' The report status query has no ByRef outputs, so the response array carries only the
            ' service result in slot 0.
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub raporDurumSorgulaAsync(ByVal donem As String)
            ' Forwards with a Nothing userState; see the two-argument overload for how completion
            ' is reported.
            Me.raporDurumSorgulaAsync(donem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub raporDurumSorgulaAsync(ByVal donem As String, ByVal userState As Object)
            ' Caches the report-status completion callback on this instance so repeated async
            ' calls don't allocate new delegates.
            If (Me.raporDurumSorgulaOperationCompleted Is Nothing) Then
                Me.raporDurumSorgulaOperationCompleted = AddressOf Me.OnraporDurumSorgulaOperationCompleted
            End If
            ' The argument array has the same order as the blocking raporDurumSorgula, which
            ' Invoke and InvokeAsync both rely on to map values onto request elements.
            Me.InvokeAsync("raporDurumSorgula", New Object() {donem}, Me.raporDurumSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OnraporDurumSorgulaOperationCompleted(ByVal arg As Object)
            ' Skips building raporDurumSorgulaCompletedEventArgs when nobody handles the
            ' report-status event.
            If (Not (Me.raporDurumSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent raporDurumSorgulaCompleted(Me, New raporDurumSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function raporBolumListesiSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal donem As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef [return] As earsivServiceResult) As <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' The section-list query returns two values: the output string as the function value
            ' and the service result through ByRef.
            Dim results() As Object = Me.Invoke("raporBolumListesiSorgula", New Object() {donem})
            ' The response array here is {output, return}, so the service result sits in slot 1,
            ' not slot 0 as in raporDurumSorgula.
            [return] = CType(results(1),earsivServiceResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub raporBolumListesiSorgulaAsync(ByVal donem As String)
            ' Delegates to the userState overload with Nothing.
            Me.raporBolumListesiSorgulaAsync(donem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub raporBolumListesiSorgulaAsync(ByVal donem As String, ByVal userState As Object)
            ' Lazily binds the section-list completion handler the first time an async
            ' section-list query starts.
            If (Me.raporBolumListesiSorgulaOperationCompleted Is Nothing) Then
                Me.raporBolumListesiSorgulaOperationCompleted = AddressOf Me.OnraporBolumListesiSorgulaOperationCompleted
            End If
            ' Same single-element argument array as the blocking call; the result reaches
            ' subscribers through raporBolumListesiSorgulaCompleted.
            Me.InvokeAsync("raporBolumListesiSorgula", New Object() {donem}, Me.raporBolumListesiSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OnraporBolumListesiSorgulaOperationCompleted(ByVal arg As Object)
            ' Raises the section-list event only if a handler is attached at completion time.
            If (Not (Me.raporBolumListesiSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent raporBolumListesiSorgulaCompleted(Me, New raporBolumListesiSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function raporBolumListesiSorgulaWithInput(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal donem As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef [return] As earsivServiceResult) As <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' Sends input then donem, in that order. The array order must follow the parameter
            ' order of this method, because values are matched to request elements by position.
            Dim results() As Object = Me.Invoke("raporBolumListesiSorgulaWithInput", New Object() {input, donem})
            ' Like raporBolumListesiSorgula, slot 1 carries the service result and slot 0 the
            ' output string.
            [return] = CType(results(1),earsivServiceResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub raporBolumListesiSorgulaWithInputAsync(ByVal input As String, ByVal donem As String)
            ' Passes Nothing as userState to the three-argument overload.
            Me.raporBolumListesiSorgulaWithInputAsync(input, donem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub raporBolumListesiSorgulaWithInputAsync(ByVal input As String, ByVal donem As String, ByVal userState As Object)
            ' First use on this instance stores the callback that turns completion data into
            ' raporBolumListesiSorgulaWithInputCompletedEventArgs.
            If (Me.raporBolumListesiSorgulaWithInputOperationCompleted Is Nothing) Then
                Me.raporBolumListesiSorgulaWithInputOperationCompleted = AddressOf Me.OnraporBolumListesiSorgulaWithInputOperationCompleted
            End If
            ' Starts the call without waiting; the argument order {input, donem} must stay the
            ' same as in the blocking version.
            Me.InvokeAsync("raporBolumListesiSorgulaWithInput", New Object() {input, donem}, Me.raporBolumListesiSorgulaWithInputOperationCompleted, userState)
        End Sub
        
        Private Sub OnraporBolumListesiSorgulaWithInputOperationCompleted(ByVal arg As Object)
            ' Only builds and raises the completion event when a subscriber exists.
            If (Not (Me.raporBolumListesiSorgulaWithInputCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent raporBolumListesiSorgulaWithInputCompleted(Me, New raporBolumListesiSorgulaWithInputCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function raporBolumListesiDetayliSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal donem As String, <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef output() As raporBolumDTO) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Unlike the other list queries, the detailed list comes back as an array of
            ' raporBolumDTO in a ByRef parameter mapped to the output element.
            Dim results() As Object = Me.Invoke("raporBolumListesiDetayliSorgula", New Object() {donem})
            ' The response array is {return, output}. Slot 1 is cast to a raporBolumDTO array,
            ' while the service result in slot 0 is the function value, the reverse of
            ' raporBolumListesiSorgula.
            output = CType(results(1),raporBolumDTO())
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub raporBolumListesiDetayliSorgulaAsync(ByVal donem As String)
            ' Forwards with Nothing as userState.
            Me.raporBolumListesiDetayliSorgulaAsync(donem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub raporBolumListesiDetayliSorgulaAsync(ByVal donem As String, ByVal userState As Object)
            ' Creates the detailed-list completion callback once and keeps it for later calls.
            If (Me.raporBolumListesiDetayliSorgulaOperationCompleted Is Nothing) Then
                Me.raporBolumListesiDetayliSorgulaOperationCompleted = AddressOf Me.OnraporBolumListesiDetayliSorgulaOperationCompleted
            End If
            ' Completion is reported through raporBolumListesiDetayliSorgulaCompleted, which
            ' receives the full results array.
            Me.InvokeAsync("raporBolumListesiDetayliSorgula", New Object() {donem}, Me.raporBolumListesiDetayliSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OnraporBolumListesiDetayliSorgulaOperationCompleted(ByVal arg As Object)
            ' No event args are built unless a handler is attached.
            If (Not (Me.raporBolumListesiDetayliSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent raporBolumListesiDetayliSorgulaCompleted(Me, New raporBolumListesiDetayliSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function raporGonder(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal donem As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Sends the period to the report-send operation. Its only response value, the service
            ' result, is in slot 0.
            Dim results() As Object = Me.Invoke("raporGonder", New Object() {donem})
            ' No ByRef outputs here, so slot 0 is the only value read from the results array.
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub raporGonderAsync(ByVal donem As String)
            ' Short overload; userState is Nothing.
            Me.raporGonderAsync(donem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub raporGonderAsync(ByVal donem As String, ByVal userState As Object)
            ' Lazily creates the report-send completion callback.
            If (Me.raporGonderOperationCompleted Is Nothing) Then
                Me.raporGonderOperationCompleted = AddressOf Me.OnraporGonderOperationCompleted
            End If
            ' Returns before the report-send call finishes. A failure shows up in the completion
            ' event's Error, not as an exception here.
            Me.InvokeAsync("raporGonder", New Object() {donem}, Me.raporGonderOperationCompleted, userState)
        End Sub
        
        Private Sub OnraporGonderOperationCompleted(ByVal arg As Object)
            ' Raises raporGonderCompleted only when someone subscribes.
            If (Not (Me.raporGonderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent raporGonderCompleted(Me, New raporGonderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef [return] As earsivServiceResult) As <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> belge
            ' The invoice query sends input and returns a belge document as its function value,
            ' mapped to the output element.
            Dim results() As Object = Me.Invoke("faturaSorgula", New Object() {input})
            ' Slot 1 holds the service result, returned through the ByRef parameter.
            [return] = CType(results(1),earsivServiceResult)
            ' Slot 0 is cast to belge. With Option Strict Off, CType still does a checked
            ' conversion, so a mismatched slot would throw InvalidCastException.
            Return CType(results(0),belge)
        End Function
        
        '''<remarks/>
        Public Overloads Sub faturaSorgulaAsync(ByVal input As String)
            ' Calls the userState overload with Nothing.
            Me.faturaSorgulaAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub faturaSorgulaAsync(ByVal input As String, ByVal userState As Object)
            ' Caches the invoice-query completion callback on first async use.
            If (Me.faturaSorgulaOperationCompleted Is Nothing) Then
                Me.faturaSorgulaOperationCompleted = AddressOf Me.OnfaturaSorgulaOperationCompleted
            End If
            ' Single argument array, as in the blocking faturaSorgula; the result is delivered
            ' through faturaSorgulaCompleted.
            Me.InvokeAsync("faturaSorgula", New Object() {input}, Me.faturaSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OnfaturaSorgulaOperationCompleted(ByVal arg As Object)
            ' Raises the invoice-query event only when a handler is attached.
            If (Not (Me.faturaSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent faturaSorgulaCompleted(Me, New faturaSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function raporBolumleriOlustur(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal donem As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sonGun As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Sends three request elements in the order input, donem, sonGun. Reordering this
            ' array would send each value under the wrong element name.
            Dim results() As Object = Me.Invoke("raporBolumleriOlustur", New Object() {input, donem, sonGun})
            ' Section creation yields only the service result, in slot 0.
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub raporBolumleriOlusturAsync(ByVal input As String, ByVal donem As String, ByVal sonGun As String)
            ' Passes Nothing as userState to the four-argument overload.
            Me.raporBolumleriOlusturAsync(input, donem, sonGun, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub raporBolumleriOlusturAsync(ByVal input As String, ByVal donem As String, ByVal sonGun As String, ByVal userState As Object)
            ' Binds the section-creation completion callback once per client instance.
            If (Me.raporBolumleriOlusturOperationCompleted Is Nothing) Then
                Me.raporBolumleriOlusturOperationCompleted = AddressOf Me.OnraporBolumleriOlusturOperationCompleted
            End If
            ' Uses the same three-element argument order as the blocking raporBolumleriOlustur.
            Me.InvokeAsync("raporBolumleriOlustur", New Object() {input, donem, sonGun}, Me.raporBolumleriOlusturOperationCompleted, userState)
        End Sub
        
        Private Sub OnraporBolumleriOlusturOperationCompleted(ByVal arg As Object)
            ' Builds raporBolumleriOlusturCompletedEventArgs only when a handler exists.
            If (Not (Me.raporBolumleriOlusturCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent raporBolumleriOlusturCompleted(Me, New raporBolumleriOlusturCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function raporBolumAl(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal bolumRaporNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef [return] As earsivServiceResult) As <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> belge
            ' Fetches one report section by bolumRaporNo. The document comes back as the function
            ' value and the service result through ByRef, the same shape as faturaSorgula.
            Dim results() As Object = Me.Invoke("raporBolumAl", New Object() {bolumRaporNo})
            ' Slot 1 holds the service result for this section fetch.
            [return] = CType(results(1),earsivServiceResult)
            ' Slot 0 is the section's belge, matching the output element mapped by the return
            ' attribute.
            Return CType(results(0),belge)
        End Function
        
        '''<remarks/>
        Public Overloads Sub raporBolumAlAsync(ByVal bolumRaporNo As String)
            ' Forwards with a Nothing userState.
            Me.raporBolumAlAsync(bolumRaporNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub raporBolumAlAsync(ByVal bolumRaporNo As String, ByVal userState As Object)
            ' Lazily creates the section-fetch completion callback.
            If (Me.raporBolumAlOperationCompleted Is Nothing) Then
                Me.raporBolumAlOperationCompleted = AddressOf Me.OnraporBolumAlOperationCompleted
            End If
            ' The fetched section reaches callers only through raporBolumAlCompleted.
            Me.InvokeAsync("raporBolumAl", New Object() {bolumRaporNo}, Me.raporBolumAlOperationCompleted, userState)
        End Sub
        
        Private Sub OnraporBolumAlOperationCompleted(ByVal arg As Object)
            ' Raises the section-fetch event only when a handler is attached.
            If (Not (Me.raporBolumAlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent raporBolumAlCompleted(Me, New raporBolumAlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function raporBolumSil(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal bolumRaporNo As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Deletes a section by bolumRaporNo. The response carries only the service result, in
            ' slot 0.
            Dim results() As Object = Me.Invoke("raporBolumSil", New Object() {bolumRaporNo})
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub raporBolumSilAsync(ByVal bolumRaporNo As String)
            ' Calls the two-argument overload with Nothing as userState.
            Me.raporBolumSilAsync(bolumRaporNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub raporBolumSilAsync(ByVal bolumRaporNo As String, ByVal userState As Object)
            ' Caches the section-delete completion callback on first use.
            If (Me.raporBolumSilOperationCompleted Is Nothing) Then
                Me.raporBolumSilOperationCompleted = AddressOf Me.OnraporBolumSilOperationCompleted
            End If
            ' Starts the delete without blocking; the outcome, including any error, arrives
            ' through raporBolumSilCompleted.
            Me.InvokeAsync("raporBolumSil", New Object() {bolumRaporNo}, Me.raporBolumSilOperationCompleted, userState)
        End Sub
        
        Private Sub OnraporBolumSilOperationCompleted(ByVal arg As Object)
            ' Builds raporBolumSilCompletedEventArgs only when a handler is attached.
            If (Not (Me.raporBolumSilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent raporBolumSilCompleted(Me, New raporBolumSilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
