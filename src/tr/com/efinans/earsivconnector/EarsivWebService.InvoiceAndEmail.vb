' Wraps one remote SOAP service as a client proxy, giving each remote operation a blocking call
' and an event-based asynchronous call. A blocking method packs its arguments into an object array
' in parameter order, sends it through the inherited Invoke, and unpacks the reply array into the
' return value and ByRef outputs. An async method lazily creates one completion delegate per
' operation, stores it in a field, and hands it to InvokeAsync together with the caller's
' userState. When the call finishes, the matching private handler raises the operation's Completed
' event, but only if something has subscribed to it.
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
        Public Overloads Sub faturaItirazKaldirAsync(ByVal input As String, ByVal userState As Object)
            ' The delegate is built on the first async call and then reused, so repeated calls do
            ' not allocate a new callback each time; until then the field is Nothing.
            If (Me.faturaItirazKaldirOperationCompleted Is Nothing) Then
                Me.faturaItirazKaldirOperationCompleted = AddressOf Me.OnfaturaItirazKaldirOperationCompleted
            End If
            ' The string must match a proxy method that carries the SOAP attributes, because the
            ' base class finds that method's metadata by this name. The array order must match
            ' that method's parameters. userState comes back unchanged in the completion args, so
            ' callers can tell overlapping calls apart.
            Me.InvokeAsync("faturaItirazKaldir", New Object() {input}, Me.faturaItirazKaldirOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion notice for faturaItirazKaldir and turns it into the
        ''' public faturaItirazKaldirCompleted event.
        ''' </summary>
        Private Sub OnfaturaItirazKaldirOperationCompleted(ByVal arg As Object)
            ' The faturaItirazKaldirCompletedEvent field is the hidden backing field that Visual
            ' Basic creates for the event, and it is Nothing while no handler is attached. In that
            ' case no args object is built, and the outcome of the call, including any error, goes
            ' unobserved.
            If (Not (Me.faturaItirazKaldirCompletedEvent) Is Nothing) Then
                ' The base class passes its InvokeCompletedEventArgs as a plain Object, so it must
                ' be cast back before its results, error, cancel flag and state can be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is forwarded as is, in the same order that the blocking
                ' methods unpack, along with Error, Cancelled and the caller's UserState.
                RaiseEvent faturaItirazKaldirCompleted(Me, New faturaItirazKaldirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaListeSorgulaCount(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef output() As faturaDTO) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Invoke blocks until the reply arrives, and a SOAP fault surfaces as an exception
            ' here rather than as a result. In the reply array, index 0 holds the value bound to
            ' the method's return type, and later indexes hold the ByRef parameters in declaration
            ' order.
            Dim results() As Object = Me.Invoke("faturaListeSorgulaCount", New Object() {input})
            ' The reply element named "output" is bound to the ByRef array parameter, so it sits
            ' at index 1 and is copied out before the function returns.
            output = CType(results(1),faturaDTO())
            ' The element named "return" is this function's own result, so it comes from index 0.
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub faturaListeSorgulaCountAsync(ByVal input As String)
            ' Passing Nothing as the state means a handler cannot tell two overlapping calls made
            ' through this overload apart by their UserState.
            Me.faturaListeSorgulaCountAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub faturaListeSorgulaCountAsync(ByVal input As String, ByVal userState As Object)
            ' Each operation keeps its own callback field, so the faturaListeSorgulaCount
            ' completions never reach another operation's event.
            If (Me.faturaListeSorgulaCountOperationCompleted Is Nothing) Then
                Me.faturaListeSorgulaCountOperationCompleted = AddressOf Me.OnfaturaListeSorgulaCountOperationCompleted
            End If
            ' Only input is sent; the output array and the result arrive later inside the
            ' completion args, not through ByRef parameters.
            Me.InvokeAsync("faturaListeSorgulaCount", New Object() {input}, Me.faturaListeSorgulaCountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the faturaListeSorgulaCount call completes, whether it succeeded, failed or
        ''' was cancelled.
        ''' </summary>
        Private Sub OnfaturaListeSorgulaCountOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the results are dropped silently.
            If (Not (Me.faturaListeSorgulaCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object receives the raw array, so index 0 is the service result and
                ' index 1 is the faturaDTO array, as in the blocking method.
                RaiseEvent faturaListeSorgulaCountCompleted(Me, New faturaListeSorgulaCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaNoUret(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef [return] As earsivServiceResult) As <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' The mapping here is the reverse of faturaListeSorgulaCount. The function's result is
            ' the "output" element and the element named "return" travels back through the ByRef
            ' parameter. Indexes follow method return versus ByRef position, not the element
            ' names.
            Dim results() As Object = Me.Invoke("faturaNoUret", New Object() {input})
            ' Index 1 is the ByRef [return] parameter. For a reply {"A", r}, the function returns
            ' "A" and [return] becomes r.
            [return] = CType(results(1),earsivServiceResult)
            ' The "output" string is bound to the method's return type and therefore sits at index
            ' 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub faturaNoUretAsync(ByVal input As String)
            ' Delegates to the two-argument overload with no state, so both overloads share one
            ' callback path.
            Me.faturaNoUretAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub faturaNoUretAsync(ByVal input As String, ByVal userState As Object)
            ' A check-then-assign on the shared field; two threads starting the first call
            ' together could each build a delegate, but both would point at the same handler.
            If (Me.faturaNoUretOperationCompleted Is Nothing) Then
                Me.faturaNoUretOperationCompleted = AddressOf Me.OnfaturaNoUretOperationCompleted
            End If
            ' Returns at once; the reply is delivered later through
            ' OnfaturaNoUretOperationCompleted.
            Me.InvokeAsync("faturaNoUret", New Object() {input}, Me.faturaNoUretOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class's completion notice for faturaNoUret into the public event.
        ''' </summary>
        Private Sub OnfaturaNoUretOperationCompleted(ByVal arg As Object)
            If (Not (Me.faturaNoUretCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Inside the results the string is at index 0 and the earsivServiceResult at index
                ' 1, the same order as the blocking call.
                RaiseEvent faturaNoUretCompleted(Me, New faturaNoUretCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaOlustur(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal fatura As belge, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef [return] As earsivServiceResult) As <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> belge
            ' Two parameters are sent, input first and then the belge object, which is serialized
            ' as an XML element named "fatura".
            Dim results() As Object = Me.Invoke("faturaOlustur", New Object() {input, fatura})
            ' The service result comes back through the ByRef parameter at index 1.
            [return] = CType(results(1),earsivServiceResult)
            ' The belge in the reply is a newly deserialized object from the response, distinct
            ' from the fatura instance that was passed in.
            Return CType(results(0),belge)
        End Function
        
        '''<remarks/>
        Public Overloads Sub faturaOlusturAsync(ByVal input As String, ByVal fatura As belge)
            ' Same as the three-argument overload but with Nothing as the state.
            Me.faturaOlusturAsync(input, fatura, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub faturaOlusturAsync(ByVal input As String, ByVal fatura As belge, ByVal userState As Object)
            ' The callback for faturaOlustur is created once and kept for later calls.
            If (Me.faturaOlusturOperationCompleted Is Nothing) Then
                Me.faturaOlusturOperationCompleted = AddressOf Me.OnfaturaOlusturOperationCompleted
            End If
            ' The argument order must stay input, fatura, or the values land in the wrong SOAP
            ' elements.
            Me.InvokeAsync("faturaOlustur", New Object() {input, fatura}, Me.faturaOlusturOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises faturaOlusturCompleted when the async call finishes, if a handler exists.
        ''' </summary>
        Private Sub OnfaturaOlusturOperationCompleted(ByVal arg As Object)
            If (Not (Me.faturaOlusturCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args carry the results array with the belge at index 0 and the service
                ' result at index 1.
                RaiseEvent faturaOlusturCompleted(Me, New faturaOlusturCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaOlusturExt(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal fatura As belge, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef [return] As earsivServiceResult) As <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> belge
            ' The parameters and reply shape are the same as faturaOlustur, but a different remote
            ' operation is called because the operation is chosen by this name string.
            Dim results() As Object = Me.Invoke("faturaOlusturExt", New Object() {input, fatura})
            ' Index 1 holds the earsivServiceResult delivered through the ByRef parameter.
            [return] = CType(results(1),earsivServiceResult)
            ' Index 0 holds the returned belge.
            Return CType(results(0),belge)
        End Function
        
        '''<remarks/>
        Public Overloads Sub faturaOlusturExtAsync(ByVal input As String, ByVal fatura As belge)
            ' Forwards to the state-taking overload with Nothing.
            Me.faturaOlusturExtAsync(input, fatura, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub faturaOlusturExtAsync(ByVal input As String, ByVal fatura As belge, ByVal userState As Object)
            ' The completion delegate for faturaOlusturExt is created lazily and reused.
            If (Me.faturaOlusturExtOperationCompleted Is Nothing) Then
                Me.faturaOlusturExtOperationCompleted = AddressOf Me.OnfaturaOlusturExtOperationCompleted
            End If
            ' Sends input and fatura in the same order the blocking version uses.
            Me.InvokeAsync("faturaOlusturExt", New Object() {input, fatura}, Me.faturaOlusturExtOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for faturaOlusturExt.
        ''' </summary>
        Private Sub OnfaturaOlusturExtOperationCompleted(ByVal arg As Object)
            If (Not (Me.faturaOlusturExtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array keeps the order belge, then earsivServiceResult.
                RaiseEvent faturaOlusturExtCompleted(Me, New faturaOlusturExtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaSorgulaExt(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef [return] As earsivServiceResult) As <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> belge
            ' Only the input string is sent; the belge and the service result both come back in
            ' the reply.
            Dim results() As Object = Me.Invoke("faturaSorgulaExt", New Object() {input})
            ' The service result is at index 1 and is written to the caller's ByRef variable.
            [return] = CType(results(1),earsivServiceResult)
            ' The belge at index 0 is the function's result.
            Return CType(results(0),belge)
        End Function
        
        '''<remarks/>
        Public Overloads Sub faturaSorgulaExtAsync(ByVal input As String)
            ' Uses Nothing as the state for callers that do not need to match replies to calls.
            Me.faturaSorgulaExtAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub faturaSorgulaExtAsync(ByVal input As String, ByVal userState As Object)
            ' The callback for faturaSorgulaExt is set up once per proxy instance.
            If (Me.faturaSorgulaExtOperationCompleted Is Nothing) Then
                Me.faturaSorgulaExtOperationCompleted = AddressOf Me.OnfaturaSorgulaExtOperationCompleted
            End If
            ' Starts the query without blocking the caller.
            Me.InvokeAsync("faturaSorgulaExt", New Object() {input}, Me.faturaSorgulaExtOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for faturaSorgulaExt.
        ''' </summary>
        Private Sub OnfaturaSorgulaExtOperationCompleted(ByVal arg As Object)
            If (Not (Me.faturaSorgulaExtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results with the belge at index 0, the same position the blocking
                ' call reads.
                RaiseEvent faturaSorgulaExtCompleted(Me, New faturaSorgulaExtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function aliciEpostaEkleSilGuncelle(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal inputGuncellenecekEposta As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal inputSilinecekEposta As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Both strings are sent in this order, and with no ByRef parameters the reply holds a
            ' single entry.
            Dim results() As Object = Me.Invoke("aliciEpostaEkleSilGuncelle", New Object() {inputGuncellenecekEposta, inputSilinecekEposta})
            ' The only entry, index 0, is the service result.
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub aliciEpostaEkleSilGuncelleAsync(ByVal inputGuncellenecekEposta As String, ByVal inputSilinecekEposta As String)
            ' Passes Nothing as the state to the three-argument overload.
            Me.aliciEpostaEkleSilGuncelleAsync(inputGuncellenecekEposta, inputSilinecekEposta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub aliciEpostaEkleSilGuncelleAsync(ByVal inputGuncellenecekEposta As String, ByVal inputSilinecekEposta As String, ByVal userState As Object)
            ' Prepares the callback for aliciEpostaEkleSilGuncelle once.
            If (Me.aliciEpostaEkleSilGuncelleOperationCompleted Is Nothing) Then
                Me.aliciEpostaEkleSilGuncelleOperationCompleted = AddressOf Me.OnaliciEpostaEkleSilGuncelleOperationCompleted
            End If
            ' The two strings must keep the same order as in the blocking method.
            Me.InvokeAsync("aliciEpostaEkleSilGuncelle", New Object() {inputGuncellenecekEposta, inputSilinecekEposta}, Me.aliciEpostaEkleSilGuncelleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for aliciEpostaEkleSilGuncelle.
        ''' </summary>
        Private Sub OnaliciEpostaEkleSilGuncelleOperationCompleted(ByVal arg As Object)
            If (Not (Me.aliciEpostaEkleSilGuncelleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array here has one element, the earsivServiceResult.
                RaiseEvent aliciEpostaEkleSilGuncelleCompleted(Me, New aliciEpostaEkleSilGuncelleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ePostaGonder(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ilaveEposta As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal tanimliEpostayaGonder As Integer) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' The Integer is sent as a plain number and is not checked or interpreted here; any
            ' value, including 0 or a negative one, reaches the service unchanged.
            Dim results() As Object = Me.Invoke("ePostaGonder", New Object() {input, ilaveEposta, tanimliEpostayaGonder})
            ' Only the service result is returned, at index 0.
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ePostaGonderAsync(ByVal input As String, ByVal ilaveEposta As String, ByVal tanimliEpostayaGonder As Integer)
            ' Adds Nothing as the state and delegates to the four-argument overload.
            Me.ePostaGonderAsync(input, ilaveEposta, tanimliEpostayaGonder, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ePostaGonderAsync(ByVal input As String, ByVal ilaveEposta As String, ByVal tanimliEpostayaGonder As Integer, ByVal userState As Object)
            ' Lazily creates the callback used for ePostaGonder.
            If (Me.ePostaGonderOperationCompleted Is Nothing) Then
                Me.ePostaGonderOperationCompleted = AddressOf Me.OnePostaGonderOperationCompleted
            End If
            ' Three arguments are sent in the order input, ilaveEposta, tanimliEpostayaGonder.
            Me.InvokeAsync("ePostaGonder", New Object() {input, ilaveEposta, tanimliEpostayaGonder}, Me.ePostaGonderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ePostaGonder.
        ''' </summary>
        Private Sub OnePostaGonderOperationCompleted(ByVal arg As Object)
            If (Not (Me.ePostaGonderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array holds the service result alone.
                RaiseEvent ePostaGonderCompleted(Me, New ePostaGonderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaIptalEt(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' A single input string goes out, and the reply carries only the result.
            Dim results() As Object = Me.Invoke("faturaIptalEt", New Object() {input})
            ' The cast fails with an exception if index 0 does not hold an earsivServiceResult.
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub faturaIptalEtAsync(ByVal input As String)
            ' Delegates with Nothing as the state.
            Me.faturaIptalEtAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub faturaIptalEtAsync(ByVal input As String, ByVal userState As Object)
            ' Creates the faturaIptalEt callback once and reuses it.
            If (Me.faturaIptalEtOperationCompleted Is Nothing) Then
                Me.faturaIptalEtOperationCompleted = AddressOf Me.OnfaturaIptalEtOperationCompleted
            End If
            ' Starts the remote call and returns at once.
            Me.InvokeAsync("faturaIptalEt", New Object() {input}, Me.faturaIptalEtOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for faturaIptalEt.
        ''' </summary>
        Private Sub OnfaturaIptalEtOperationCompleted(ByVal arg As Object)
            If (Not (Me.faturaIptalEtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the error and the cancel flag along, so subscribers must check them
                ' before reading the result.
                RaiseEvent faturaIptalEtCompleted(Me, New faturaIptalEtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaIptaliKaldir(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Same request and reply shape as faturaIptalEt, but sent to the faturaIptaliKaldir
            ' operation.
            Dim results() As Object = Me.Invoke("faturaIptaliKaldir", New Object() {input})
            ' Index 0 is the only reply entry.
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub faturaIptaliKaldirAsync(ByVal input As String)
            ' Forwards to the state-taking overload with Nothing.
            Me.faturaIptaliKaldirAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub faturaIptaliKaldirAsync(ByVal input As String, ByVal userState As Object)
            ' The faturaIptaliKaldir callback is created on first use.
            If (Me.faturaIptaliKaldirOperationCompleted Is Nothing) Then
                Me.faturaIptaliKaldirOperationCompleted = AddressOf Me.OnfaturaIptaliKaldirOperationCompleted
            End If
            ' The reply arrives later through OnfaturaIptaliKaldirOperationCompleted.
            Me.InvokeAsync("faturaIptaliKaldir", New Object() {input}, Me.faturaIptaliKaldirOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for faturaIptaliKaldir.
        ''' </summary>
        Private Sub OnfaturaIptaliKaldirOperationCompleted(ByVal arg As Object)
            If (Not (Me.faturaIptaliKaldirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the one-element results together with the error, the cancel flag and
                ' the state.
                RaiseEvent faturaIptaliKaldirCompleted(Me, New faturaIptaliKaldirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ePostaDurumSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef outputEposta As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef [return] As earsivServiceResult) As <System.Xml.Serialization.XmlElementAttribute("outputDurum", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' The reply has three entries: index 0 is outputDurum, the function's result, and then
            ' come the two ByRef parameters in declaration order.
            Dim results() As Object = Me.Invoke("ePostaDurumSorgula", New Object() {input})
            ' For a reply {"D", "E", r}, outputEposta becomes "E".
            outputEposta = CType(results(1),String)
            ' Continuing that example, [return] becomes r, the third entry.
            [return] = CType(results(2),earsivServiceResult)
            ' The function returns "D", the outputDurum value at index 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ePostaDurumSorgulaAsync(ByVal input As String)
            ' Passes Nothing as the state to the two-argument overload.
            Me.ePostaDurumSorgulaAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ePostaDurumSorgulaAsync(ByVal input As String, ByVal userState As Object)
            ' The callback for ePostaDurumSorgula is created on the first async call and then
            ' kept.
            If (Me.ePostaDurumSorgulaOperationCompleted Is Nothing) Then
                Me.ePostaDurumSorgulaOperationCompleted = AddressOf Me.OnePostaDurumSorgulaOperationCompleted
            End If
            ' Starts the query without blocking; any subscriber receives all three reply values
            ' through the completion args.
            Me.InvokeAsync("ePostaDurumSorgula", New Object() {input}, Me.ePostaDurumSorgulaOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
