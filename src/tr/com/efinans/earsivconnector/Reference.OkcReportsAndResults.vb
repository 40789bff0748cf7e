' Wraps a SOAP document/literal service as a client proxy. Each remote operation has a blocking
' method that calls Invoke and casts the returned object array, plus an Async pair that calls
' InvokeAsync and later raises a matching Completed event. The async path runs from the Async
' method through InvokeAsync to a private On…OperationCompleted callback and then to the Completed
' event. Each operation keeps one callback delegate, cached on the instance. The remaining classes
' are XML-serializable request and response shapes: earsivServiceResult carries the status that
' every operation returns, and belge carries a document body as bytes.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace tr.com.efinans.earsivconnector
    
    Partial Public Class EarsivWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event fires from its On…OperationCompleted callback once the matching Async call
        ''' finishes, including when that call failed or was cancelled, so handlers must check Error
        ''' and Cancelled before reading any result.
        ''' </summary>
        Public Event faturaTaslakSilCompleted As faturaTaslakSilCompletedEventHandler
        
        Public Event faturaTaslakOnizlemeCompleted As faturaTaslakOnizlemeCompletedEventHandler
        
        Public Event okcRaporKaydetCompleted As okcRaporKaydetCompletedEventHandler
        
        Public Event okcRaporOlusturGonderCompleted As okcRaporOlusturGonderCompletedEventHandler
        
        Public Event okcRaporBolumAlCompleted As okcRaporBolumAlCompletedEventHandler
        
        Public Event faturaZipiAlCompleted As faturaZipiAlCompletedEventHandler
        
        ''' <summary>
        ''' Empty SOAPAction, literal use and wrapped style make the request body one element named
        ''' after the operation in the service namespace. Each parameter becomes an unqualified
        ''' child element with the parameter's name, so renaming a parameter changes what goes on
        ''' the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaTaslakSil(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Invoke serializes the arguments in array order and returns the deserialized response
            ' parts, with the element marked "return" at index 0. A SOAP fault surfaces as an
            ' exception here rather than as a result.
            Dim results() As Object = Me.Invoke("faturaTaslakSil", New Object() {input})
            Return CType(results(0),earsivServiceResult)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the Completed event's UserState is Nothing and this call
        ''' cannot be told apart from other calls started without a state.
        ''' </summary>
        Public Overloads Sub faturaTaslakSilAsync(ByVal input As String)
            Me.faturaTaslakSilAsync(input, Nothing)
        End Sub
        
        Public Overloads Sub faturaTaslakSilAsync(ByVal input As String, ByVal userState As Object)
            ' The completion delegate is built on the first async call of this operation on this
            ' proxy instance and reused by every later call.
            If (Me.faturaTaslakSilOperationCompleted Is Nothing) Then
                Me.faturaTaslakSilOperationCompleted = AddressOf Me.OnfaturaTaslakSilOperationCompleted
            End If
            ' userState travels with the request and comes back as UserState in the event args,
            ' which lets a caller match completions when several calls are pending.
            Me.InvokeAsync("faturaTaslakSil", New Object() {input}, Me.faturaTaslakSilOperationCompleted, userState)
        End Sub
        
        Private Sub OnfaturaTaslakSilOperationCompleted(ByVal arg As Object)
            ' faturaTaslakSilCompletedEvent is the hidden delegate field the language creates for
            ' the event. It is Nothing while no handler is attached, and in that case the result
            ' is dropped without building event args.
            If (Not (Me.faturaTaslakSilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged; the event args
                ' type decides how to read the results array.
                RaiseEvent faturaTaslakSilCompleted(Me, New faturaTaslakSilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaTaslakOnizleme(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef output As belge) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' Only input is sent. output is ByRef but is not part of the request, because it
            ' arrives as the second part of the response.
            Dim results() As Object = Me.Invoke("faturaTaslakOnizleme", New Object() {input})
            ' Index 1 holds the output element and index 0 the return element. Swapping them would
            ' try to cast a belge to earsivServiceResult and throw InvalidCastException.
            output = CType(results(1),belge)
            Return CType(results(0),earsivServiceResult)
        End Function
        
        Public Overloads Sub faturaTaslakOnizlemeAsync(ByVal input As String)
            Me.faturaTaslakOnizlemeAsync(input, Nothing)
        End Sub
        
        Public Overloads Sub faturaTaslakOnizlemeAsync(ByVal input As String, ByVal userState As Object)
            If (Me.faturaTaslakOnizlemeOperationCompleted Is Nothing) Then
                Me.faturaTaslakOnizlemeOperationCompleted = AddressOf Me.OnfaturaTaslakOnizlemeOperationCompleted
            End If
            Me.InvokeAsync("faturaTaslakOnizleme", New Object() {input}, Me.faturaTaslakOnizlemeOperationCompleted, userState)
        End Sub
        
        Private Sub OnfaturaTaslakOnizlemeOperationCompleted(ByVal arg As Object)
            If (Not (Me.faturaTaslakOnizlemeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent faturaTaslakOnizlemeCompleted(Me, New faturaTaslakOnizlemeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function okcRaporKaydet(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal rapor As dosyaInput) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' input and rapor are sent as two child elements in this order, and the order in the
            ' array must match the method's parameter list.
            Dim results() As Object = Me.Invoke("okcRaporKaydet", New Object() {input, rapor})
            Return CType(results(0),earsivServiceResult)
        End Function
        
        Public Overloads Sub okcRaporKaydetAsync(ByVal input As String, ByVal rapor As dosyaInput)
            Me.okcRaporKaydetAsync(input, rapor, Nothing)
        End Sub
        
        Public Overloads Sub okcRaporKaydetAsync(ByVal input As String, ByVal rapor As dosyaInput, ByVal userState As Object)
            If (Me.okcRaporKaydetOperationCompleted Is Nothing) Then
                Me.okcRaporKaydetOperationCompleted = AddressOf Me.OnokcRaporKaydetOperationCompleted
            End If
            ' Uses the same two-element argument array as the blocking call, so both paths put
            ' identical requests on the wire.
            Me.InvokeAsync("okcRaporKaydet", New Object() {input, rapor}, Me.okcRaporKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub OnokcRaporKaydetOperationCompleted(ByVal arg As Object)
            If (Not (Me.okcRaporKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent okcRaporKaydetCompleted(Me, New okcRaporKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function okcRaporOlusturGonder(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            ' One string goes in, and only the status result comes back.
            Dim results() As Object = Me.Invoke("okcRaporOlusturGonder", New Object() {input})
            Return CType(results(0),earsivServiceResult)
        End Function
        
        Public Overloads Sub okcRaporOlusturGonderAsync(ByVal input As String)
            Me.okcRaporOlusturGonderAsync(input, Nothing)
        End Sub
        
        Public Overloads Sub okcRaporOlusturGonderAsync(ByVal input As String, ByVal userState As Object)
            If (Me.okcRaporOlusturGonderOperationCompleted Is Nothing) Then
                Me.okcRaporOlusturGonderOperationCompleted = AddressOf Me.OnokcRaporOlusturGonderOperationCompleted
            End If
            Me.InvokeAsync("okcRaporOlusturGonder", New Object() {input}, Me.okcRaporOlusturGonderOperationCompleted, userState)
        End Sub
        
        Private Sub OnokcRaporOlusturGonderOperationCompleted(ByVal arg As Object)
            If (Not (Me.okcRaporOlusturGonderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent okcRaporOlusturGonderCompleted(Me, New okcRaporOlusturGonderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The response roles are reversed here: the element named "output" is the function's
        ''' return value, and the status element "return" comes back through the ByRef parameter.
        ''' That parameter name is bracketed because return is a keyword.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function okcRaporBolumAl(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef [return] As earsivServiceResult) As <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> belge
            Dim results() As Object = Me.Invoke("okcRaporBolumAl", New Object() {input})
            ' Index 1 is the status and index 0 the belge, the reverse of faturaTaslakOnizleme.
            ' Keep these casts aligned with the return attribute on the signature.
            [return] = CType(results(1),earsivServiceResult)
            Return CType(results(0),belge)
        End Function
        
        Public Overloads Sub okcRaporBolumAlAsync(ByVal input As String)
            Me.okcRaporBolumAlAsync(input, Nothing)
        End Sub
        
        Public Overloads Sub okcRaporBolumAlAsync(ByVal input As String, ByVal userState As Object)
            ' The raw Results array reaches the event args in the same order as in the blocking
            ' call, with the belge first and the status second.
            If (Me.okcRaporBolumAlOperationCompleted Is Nothing) Then
                Me.okcRaporBolumAlOperationCompleted = AddressOf Me.OnokcRaporBolumAlOperationCompleted
            End If
            Me.InvokeAsync("okcRaporBolumAl", New Object() {input}, Me.okcRaporBolumAlOperationCompleted, userState)
        End Sub
        
        Private Sub OnokcRaporBolumAlOperationCompleted(ByVal arg As Object)
            If (Not (Me.okcRaporBolumAlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent okcRaporBolumAlCompleted(Me, New okcRaporBolumAlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The byte output is declared as nullable base64Binary. A nil or missing output element
        ''' therefore leaves output as Nothing rather than an empty array, so check it before use.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.earsiv.uut.cs.com.tr/", ResponseNamespace:="http://service.earsiv.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaZipiAl(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal input As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", IsNullable:=true)> ByRef output() As Byte) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> earsivServiceResult
            Dim results() As Object = Me.Invoke("faturaZipiAl", New Object() {input})
            ' The base64 text has already been decoded into a Byte array by the deserializer when
            ' this cast runs.
            output = CType(results(1),Byte())
            Return CType(results(0),earsivServiceResult)
        End Function
        
        Public Overloads Sub faturaZipiAlAsync(ByVal input As String)
            Me.faturaZipiAlAsync(input, Nothing)
        End Sub
        
        Public Overloads Sub faturaZipiAlAsync(ByVal input As String, ByVal userState As Object)
            If (Me.faturaZipiAlOperationCompleted Is Nothing) Then
                Me.faturaZipiAlOperationCompleted = AddressOf Me.OnfaturaZipiAlOperationCompleted
            End If
            Me.InvokeAsync("faturaZipiAl", New Object() {input}, Me.faturaZipiAlOperationCompleted, userState)
        End Sub
        
        Private Sub OnfaturaZipiAlOperationCompleted(ByVal arg As Object)
            If (Not (Me.faturaZipiAlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent faturaZipiAlCompleted(Me, New faturaZipiAlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base CancelAsync. A pending Async call started with the same userState
        ''' object then reports Cancelled in its Completed event.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Reports whether url points at localhost on port 1024 or higher. For example, an absolute
        ''' http address on localhost at port 8080 gives True, while the same address without a port
        ''' uses the default 80 and gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and String.Empty return False before the Uri constructor is reached.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed address,
            ' so this check needs an absolute URL.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Status object returned by every operation of the proxy, either as the function result or
    ''' through a ByRef parameter. resultCode and resultText are plain strings, and resultExtra
    ''' holds optional key/value detail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class earsivServiceResult
        
        Private resultCodeField As String
        
        Private resultExtraField() As earsivServiceResultEntry
        
        Private resultTextField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property resultCode() As String
            Get
                Return Me.resultCodeField
            End Get
            Set
                Me.resultCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a resultExtra wrapper element with one entry child per array item. A
        ''' response without the wrapper leaves the property Nothing, so check it before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("entry", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property resultExtra() As earsivServiceResultEntry()
            Get
                Return Me.resultExtraField
            End Get
            Set
                Me.resultExtraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property resultText() As String
            Get
                Return Me.resultTextField
            End Get
            Set
                Me.resultTextField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An anonymous schema type: entries have no named type of their own and appear only inside
    ''' resultExtra.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class earsivServiceResultEntry
        
        Private keyField As Object
        
        Private valueField As Object
        
        ''' <summary>
        ''' key and value are typed Object, so their runtime type depends on the xsi:type each
        ''' element carries. A value with no recognised simple type may come back as an array of XML
        ''' nodes, so cast with care.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property key() As Object
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property value() As Object
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a single unqualified input string, the same shape as the string-only requests above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaSorgula
        
        Private inputField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property input() As String
            Get
                Return Me.inputField
            End Get
            Set
                Me.inputField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs the input string with a belge named fatura, so one message carries both the parameters
    ''' and the document.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaOlusturExt
        
        Private inputField As String
        
        Private faturaField As belge
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property input() As String
            Get
                Return Me.inputField
            End Get
            Set
                Me.inputField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property fatura() As belge
            Get
                Return Me.faturaField
            End Get
            Set
                Me.faturaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Document container: belgeIcerigi holds the document bytes, and belgeFormati names their
    ''' format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class belge
        
        Private belgeFormatiField As belgeFormatiEnum
        
        ''' <summary>
        ''' The format is an enum value type and cannot be Nothing, so this flag records whether the
        ''' format element is present.
        ''' </summary>
        Private belgeFormatiFieldSpecified As Boolean
        
        Private belgeIcerigiField() As Byte
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeFormati() As belgeFormatiEnum
            Get
                Return Me.belgeFormatiField
            End Get
            Set
                Me.belgeFormatiField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the serializer's Specified convention. When the flag is False, belgeFormati is
        ''' left out on write; on read, the flag is set True only if the element was present. An
        ''' unset format still reads as UBL, so use this flag to tell a sent UBL from a missing
        ''' format.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property belgeFormatiSpecified() As Boolean
            Get
                Return Me.belgeFormatiFieldSpecified
            End Get
            Set
                Me.belgeFormatiFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer encodes these bytes as base64 text on write and decodes them on read, so
        ''' callers work with raw bytes. A Nothing value omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary")>  _
        Public Property belgeIcerigi() As Byte()
            Get
                Return Me.belgeIcerigiField
            End Get
            Set
                Me.belgeIcerigiField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one unqualified input string as the only request field, like faturaSorgula.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class topluFaturaPaketDosyasiSorgula
        
        Private inputField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property input() As String
            Get
                Return Me.inputField
            End Get
            Set
                Me.inputField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response shape holding only the status result under an element named "return".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class raporBolumRaporNoGuncelleImzalaResponse
        
        Private returnField As earsivServiceResult
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As earsivServiceResult
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one bolumRaporNo string as the only request field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class raporBolumRaporNoGuncelleImzala
        
        Private bolumRaporNoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property bolumRaporNo() As String
            Get
                Return Me.bolumRaporNoField
            End Get
            Set
                Me.bolumRaporNoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response shape that combines the status result with a list of faturaDTO records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaListeSorgulaCountResponse
        
        Private returnField As earsivServiceResult
        
        Private outputField() As faturaDTO
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As earsivServiceResult
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array flattens it: each faturaDTO becomes its own sibling output
        ''' element with no wrapper. When none arrive, the property stays Nothing rather than
        ''' becoming an empty array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("output", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property output() As faturaDTO()
            Get
                Return Me.outputField
            End Get
            Set
                Me.outputField = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Format values for belge; the member name is written as-is as the text of the belgeFormati
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Enum belgeFormatiEnum
        
        ''' <summary>
        ''' The only member, and so also the value an unset belgeFormati field holds.
        ''' </summary>
        UBL
    End Enum
    
End Namespace
