' Exposes a set of remote SOAP operations as methods on a SoapHttpClientProtocol subclass, each in
' a blocking form and an event-based form. A blocking method hands its input arguments to Invoke,
' which sends a document/literal wrapped request and returns the decoded response parts as an
' object array. Slot 0 of that array is the function's return element and the later slots are the
' ByRef outputs, in order. An Async overload creates a completion delegate on first use, caches it
' in a field and passes it to InvokeAsync. When the reply arrives, the matching On...Completed
' handler wraps the base class's InvokeCompletedEventArgs in an operation-specific EventArgs and
' raises the matching Completed event.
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
        Public Function faturaListeSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef output() As faturaDTO) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Invoke looks up this method's SOAP attributes by the name passed, so the string must
            ' stay equal to the method name. The array carries only the input parameters, in
            ' declaration order. The ByRef output is not sent; it is filled from the response.
            Dim results() As Object = Me.Invoke("faturaListeSorgula", New Object() {input})
            ' Slot 1 holds the first ByRef output from the response. Because of the unnamed
            ' "output" XmlElementAttribute on an array parameter, the array is built from repeated
            ' output elements rather than from one wrapping element.
            output = CType(results(1),faturaDTO())
            ' Slot 0 is the element named "return", as set on the function's return-value
            ' attribute, and it becomes the method's result.
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub faturaListeSorgulaAsync(ByVal input As String)
            ' Delegates with a Nothing userState, so subscribers see Nothing in UserState and
            ' cannot tell overlapping calls apart by it.
            Me.faturaListeSorgulaAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub faturaListeSorgulaAsync(ByVal input As String, ByVal userState As Object)
            ' The delegate is built only once and kept in the field, so later calls reuse the same
            ' SendOrPostCallback instead of creating a new one each time.
            If (Me.faturaListeSorgulaOperationCompleted Is Nothing) Then
                Me.faturaListeSorgulaOperationCompleted = AddressOf Me.OnfaturaListeSorgulaOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class later calls the cached delegate with an
            ' InvokeCompletedEventArgs, posted to the synchronization context that was current
            ' when the call started, such as the UI thread in Windows Forms.
            Me.InvokeAsync("faturaListeSorgula", New Object() {input}, Me.faturaListeSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OnfaturaListeSorgulaOperationCompleted(ByVal arg As Object)
            ' Reads the event's backing field, which Visual Basic names after the event with an
            ' "Event" suffix. When no handler is subscribed, the method returns without building
            ' any EventArgs.
            If (Not (Me.faturaListeSorgulaCompletedEvent) Is Nothing) Then
                ' arg is typed Object only because SendOrPostCallback takes Object; the base class
                ' hands over an InvokeCompletedEventArgs here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results has the same layout as the synchronous array: the return element in slot
                ' 0 and the output in slot 1. Error and Cancelled are forwarded as well, so
                ' subscribers have to check them before they read any results.
                RaiseEvent faturaListeSorgulaCompleted(Me, New faturaListeSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaListeSorgulaPortal(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef output() As faturaDTO) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Has the same request and response shape as faturaListeSorgula but calls a separate
            ' remote operation, so the name string here must match faturaListeSorgulaPortal.
            Dim results() As Object = Me.Invoke("faturaListeSorgulaPortal", New Object() {input})
            ' As in faturaListeSorgula, slot 1 becomes the faturaDTO array assembled from the
            ' repeated output elements.
            output = CType(results(1),faturaDTO())
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub faturaListeSorgulaPortalAsync(ByVal input As String)
            ' Nothing as userState leaves the completion event without any caller-supplied marker.
            Me.faturaListeSorgulaPortalAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub faturaListeSorgulaPortalAsync(ByVal input As String, ByVal userState As Object)
            ' The delegate is cached on first use, the same way as for every other operation in
            ' this class.
            If (Me.faturaListeSorgulaPortalOperationCompleted Is Nothing) Then
                Me.faturaListeSorgulaPortalOperationCompleted = AddressOf Me.OnfaturaListeSorgulaPortalOperationCompleted
            End If
            ' Only input is sent; the ByRef output of the blocking form has no counterpart in the
            ' Async signature and reaches subscribers through the event's Results.
            Me.InvokeAsync("faturaListeSorgulaPortal", New Object() {input}, Me.faturaListeSorgulaPortalOperationCompleted, userState)
        End Sub
        
        Private Sub OnfaturaListeSorgulaPortalOperationCompleted(ByVal arg As Object)
            ' Skips building the EventArgs when the faturaListeSorgulaPortalCompleted event has no
            ' subscribers.
            If (Not (Me.faturaListeSorgulaPortalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent faturaListeSorgulaPortalCompleted(Me, New faturaListeSorgulaPortalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function smsDurumSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef outputDurum As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' The response carries the status object in slot 0 and a single string output in slot
            ' 1.
            Dim results() As Object = Me.Invoke("smsDurumSorgula", New Object() {input})
            ' CType of Nothing to String yields Nothing, so a Nothing slot overwrites the caller's
            ' outputDurum variable with Nothing.
            outputDurum = CType(results(1),String)
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub smsDurumSorgulaAsync(ByVal input As String)
            ' Forwards to the overload below with a Nothing userState.
            Me.smsDurumSorgulaAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub smsDurumSorgulaAsync(ByVal input As String, ByVal userState As Object)
            If (Me.smsDurumSorgulaOperationCompleted Is Nothing) Then
                Me.smsDurumSorgulaOperationCompleted = AddressOf Me.OnsmsDurumSorgulaOperationCompleted
            End If
            ' The request body holds only input; outputDurum arrives later in the completion
            ' Results.
            Me.InvokeAsync("smsDurumSorgula", New Object() {input}, Me.smsDurumSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OnsmsDurumSorgulaOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completion is dropped silently, including any Error it
            ' carries.
            If (Not (Me.smsDurumSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent smsDurumSorgulaCompleted(Me, New smsDurumSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function smsGonder(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ilaveTelefonNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal tanimliTelefonNoyaGonder As Integer) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Sends three parameters in declaration order, and the Integer travels as an XML int
            ' element. There is no ByRef output, so only slot 0 is read afterwards.
            Dim results() As Object = Me.Invoke("smsGonder", New Object() {input, ilaveTelefonNo, tanimliTelefonNoyaGonder})
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub smsGonderAsync(ByVal input As String, ByVal ilaveTelefonNo As String, ByVal tanimliTelefonNoyaGonder As Integer)
            ' The caller's three values pass through unchanged, with Nothing as the userState.
            Me.smsGonderAsync(input, ilaveTelefonNo, tanimliTelefonNoyaGonder, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub smsGonderAsync(ByVal input As String, ByVal ilaveTelefonNo As String, ByVal tanimliTelefonNoyaGonder As Integer, ByVal userState As Object)
            If (Me.smsGonderOperationCompleted Is Nothing) Then
                Me.smsGonderOperationCompleted = AddressOf Me.OnsmsGonderOperationCompleted
            End If
            ' The parameter array order must match the blocking form, because the base class maps
            ' the values to request elements by position.
            Me.InvokeAsync("smsGonder", New Object() {input, ilaveTelefonNo, tanimliTelefonNoyaGonder}, Me.smsGonderOperationCompleted, userState)
        End Sub
        
        Private Sub OnsmsGonderOperationCompleted(ByVal arg As Object)
            ' Subscribers get only the earsivServiceResult in Results, since this operation has no
            ' outputs.
            If (Not (Me.smsGonderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent smsGonderCompleted(Me, New smsGonderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function raporBolumRaporNoGuncelleImzala(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal bolumRaporNo As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' The XmlElementAttribute on the parameter gives no explicit name, so the request
            ' element is named bolumRaporNo; renaming the parameter would change the XML element
            ' that is sent.
            Dim results() As Object = Me.Invoke("raporBolumRaporNoGuncelleImzala", New Object() {bolumRaporNo})
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub raporBolumRaporNoGuncelleImzalaAsync(ByVal bolumRaporNo As String)
            ' Forwards with a Nothing userState.
            Me.raporBolumRaporNoGuncelleImzalaAsync(bolumRaporNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub raporBolumRaporNoGuncelleImzalaAsync(ByVal bolumRaporNo As String, ByVal userState As Object)
            If (Me.raporBolumRaporNoGuncelleImzalaOperationCompleted Is Nothing) Then
                Me.raporBolumRaporNoGuncelleImzalaOperationCompleted = AddressOf Me.OnraporBolumRaporNoGuncelleImzalaOperationCompleted
            End If
            ' The operation name string must match the blocking method's name for InvokeAsync to
            ' find its SOAP metadata.
            Me.InvokeAsync("raporBolumRaporNoGuncelleImzala", New Object() {bolumRaporNo}, Me.raporBolumRaporNoGuncelleImzalaOperationCompleted, userState)
        End Sub
        
        Private Sub OnraporBolumRaporNoGuncelleImzalaOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completion is dropped, and so is any Error it carries.
            If (Not (Me.raporBolumRaporNoGuncelleImzalaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent raporBolumRaporNoGuncelleImzalaCompleted(Me, New raporBolumRaporNoGuncelleImzalaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function rapordaFaturaSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' There are no ByRef outputs, so no slot beyond 0 is read.
            Dim results() As Object = Me.Invoke("rapordaFaturaSorgula", New Object() {input})
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub rapordaFaturaSorgulaAsync(ByVal input As String)
            ' Forwards with a Nothing userState.
            Me.rapordaFaturaSorgulaAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub rapordaFaturaSorgulaAsync(ByVal input As String, ByVal userState As Object)
            If (Me.rapordaFaturaSorgulaOperationCompleted Is Nothing) Then
                Me.rapordaFaturaSorgulaOperationCompleted = AddressOf Me.OnrapordaFaturaSorgulaOperationCompleted
            End If
            ' Starts the request and returns without waiting; the cached delegate runs when the
            ' reply or a failure arrives.
            Me.InvokeAsync("rapordaFaturaSorgula", New Object() {input}, Me.rapordaFaturaSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OnrapordaFaturaSorgulaOperationCompleted(ByVal arg As Object)
            ' The handler checks only for subscribers; it does not inspect Error or Cancelled
            ' itself.
            If (Not (Me.rapordaFaturaSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent rapordaFaturaSorgulaCompleted(Me, New rapordaFaturaSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function yapilandirmaAyarlariAl(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef outputYapilandirma As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Same pattern as smsDurumSorgula: one string input goes out, and a status object plus
            ' one string come back.
            Dim results() As Object = Me.Invoke("yapilandirmaAyarlariAl", New Object() {input})
            ' Slot 1 holds the string output; a Nothing slot sets outputYapilandirma to Nothing.
            outputYapilandirma = CType(results(1),String)
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub yapilandirmaAyarlariAlAsync(ByVal input As String)
            ' Forwards with a Nothing userState.
            Me.yapilandirmaAyarlariAlAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub yapilandirmaAyarlariAlAsync(ByVal input As String, ByVal userState As Object)
            If (Me.yapilandirmaAyarlariAlOperationCompleted Is Nothing) Then
                Me.yapilandirmaAyarlariAlOperationCompleted = AddressOf Me.OnyapilandirmaAyarlariAlOperationCompleted
            End If
            ' The string output reaches subscribers through slot 1 of the completion Results.
            Me.InvokeAsync("yapilandirmaAyarlariAl", New Object() {input}, Me.yapilandirmaAyarlariAlOperationCompleted, userState)
        End Sub
        
        Private Sub OnyapilandirmaAyarlariAlOperationCompleted(ByVal arg As Object)
            ' Skips creating yapilandirmaAyarlariAlCompletedEventArgs when there are no
            ' subscribers.
            If (Not (Me.yapilandirmaAyarlariAlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent yapilandirmaAyarlariAlCompleted(Me, New yapilandirmaAyarlariAlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaTaslakOlustur(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal fatura As belge) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Sends input together with fatura, a belge object that XmlSerializer writes into the
            ' request according to belge's serialization attributes, in parameter order.
            Dim results() As Object = Me.Invoke("faturaTaslakOlustur", New Object() {input, fatura})
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub faturaTaslakOlusturAsync(ByVal input As String, ByVal fatura As belge)
            ' Forwards both arguments with a Nothing userState.
            Me.faturaTaslakOlusturAsync(input, fatura, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub faturaTaslakOlusturAsync(ByVal input As String, ByVal fatura As belge, ByVal userState As Object)
            If (Me.faturaTaslakOlusturOperationCompleted Is Nothing) Then
                Me.faturaTaslakOlusturOperationCompleted = AddressOf Me.OnfaturaTaslakOlusturOperationCompleted
            End If
            ' The belge reference goes into the parameter array as is, and the base class
            ' serializes it when it builds the request.
            Me.InvokeAsync("faturaTaslakOlustur", New Object() {input, fatura}, Me.faturaTaslakOlusturOperationCompleted, userState)
        End Sub
        
        Private Sub OnfaturaTaslakOlusturOperationCompleted(ByVal arg As Object)
            ' With no subscribers nothing is raised, so a caller that needs the outcome must
            ' subscribe before calling the Async method.
            If (Not (Me.faturaTaslakOlusturCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent faturaTaslakOlusturCompleted(Me, New faturaTaslakOlusturCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaTaslaktanOlustur(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef [return] As earsivServiceResult) As <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> belge
            ' Here the function returns the response element named "output", a belge, while the
            ' earsivServiceResult comes back through the ByRef parameter. That parameter is
            ' written [return] because Return is a keyword.
            Dim results() As Object = Me.Invoke("faturaTaslaktanOlustur", New Object() {input})
            ' Slot 1 is the status object in this operation, the reverse of the other methods,
            ' because slot 0 is always the function's own return value.
            [return] = CType(results(1),earsivServiceResult)
            ' Slot 0 is the belge built from the draft.
            Return CType(results(0),belge)
        End Function
        
        '''<remarks/>
        Public Overloads Sub faturaTaslaktanOlusturAsync(ByVal input As String)
            ' Forwards with a Nothing userState.
            Me.faturaTaslaktanOlusturAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub faturaTaslaktanOlusturAsync(ByVal input As String, ByVal userState As Object)
            If (Me.faturaTaslaktanOlusturOperationCompleted Is Nothing) Then
                Me.faturaTaslaktanOlusturOperationCompleted = AddressOf Me.OnfaturaTaslaktanOlusturOperationCompleted
            End If
            ' Only input is sent; both the belge and the status object arrive in the completion
            ' Results.
            Me.InvokeAsync("faturaTaslaktanOlustur", New Object() {input}, Me.faturaTaslaktanOlusturOperationCompleted, userState)
        End Sub
        
        Private Sub OnfaturaTaslaktanOlusturOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completion is discarded.
            If (Not (Me.faturaTaslaktanOlusturCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the belge in slot 0 and the earsivServiceResult in slot 1, the
                ' same order as the blocking form.
                RaiseEvent faturaTaslaktanOlusturCompleted(Me, New faturaTaslaktanOlusturCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaTaslakSorgula(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef output() As faturaDTO) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Same shape as faturaListeSorgula: input goes out, and a status object plus repeated
            ' output elements come back.
            Dim results() As Object = Me.Invoke("faturaTaslakSorgula", New Object() {input})
            ' The repeated output elements are assembled into the faturaDTO array in slot 1.
            output = CType(results(1),faturaDTO())
            ' Slot 0 is the "return" element.
            Return CType(results(0),earsivServiceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub faturaTaslakSorgulaAsync(ByVal input As String)
            ' Forwards with a Nothing userState.
            Me.faturaTaslakSorgulaAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub faturaTaslakSorgulaAsync(ByVal input As String, ByVal userState As Object)
            If (Me.faturaTaslakSorgulaOperationCompleted Is Nothing) Then
                Me.faturaTaslakSorgulaOperationCompleted = AddressOf Me.OnfaturaTaslakSorgulaOperationCompleted
            End If
            ' Starts the draft query and returns at once.
            Me.InvokeAsync("faturaTaslakSorgula", New Object() {input}, Me.faturaTaslakSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OnfaturaTaslakSorgulaOperationCompleted(ByVal arg As Object)
            ' Skips building the EventArgs when no handler is subscribed.
            If (Not (Me.faturaTaslakSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState unchanged to
                ' faturaTaslakSorgulaCompletedEventArgs.
                RaiseEvent faturaTaslakSorgulaCompleted(Me, New faturaTaslakSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
