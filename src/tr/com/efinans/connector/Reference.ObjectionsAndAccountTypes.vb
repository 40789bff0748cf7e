' Adds four more SOAP operations to the connectorService client proxy. Each one can be called as a
' blocking call or as an event-based asynchronous call. The file also declares the data classes
' and enums that XmlSerializer maps to the service namespace. A blocking method packs its
' arguments into an object array in signature order, passes it to Invoke and casts element 0 of
' the reply. An asynchronous method caches a SendOrPostCallback on first use and hands it to
' InvokeAsync with the caller's userState; that callback turns the base class's
' InvokeCompletedEventArgs into the operation's own Completed event. The data classes are plain
' property bags whose attributes decide element names, namespace qualification and when optional
' values are written.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace tr.com.efinans.connector
    
    Partial Public Class connectorService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate for faturaKepIleIadeEdildiIptal. It stays Nothing until the first
        ''' asynchronous call creates it, and that same delegate instance is then reused for every
        ''' later call.
        ''' </summary>
        Private faturaKepIleIadeEdildiIptalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for faturayaItirazEdildi. It is created lazily in
        ''' faturayaItirazEdildiAsync and reused afterwards.
        ''' </summary>
        Private faturayaItirazEdildiOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for faturayaItirazEdildiIptal, set on the first call to
        ''' faturayaItirazEdildiIptalAsync.
        ''' </summary>
        Private faturayaItirazEdildiIptalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for toplamBelgeSayisiGetir, set on the first call to
        ''' toplamBelgeSayisiGetirAsync.
        ''' </summary>
        Private toplamBelgeSayisiGetirOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Raised by OnfaturaKepIleIadeEdildiOperationCompleted. The subscriber check happens only
        ''' when the reply arrives, so a handler attached after the call starts but before it
        ''' finishes still receives the result.
        ''' </summary>
        Public Event faturaKepIleIadeEdildiCompleted As faturaKepIleIadeEdildiCompletedEventHandler
        
        ''' <summary>
        ''' Raised once per faturaKepIleIadeEdildiIptalAsync call, on the synchronization context
        ''' that was current when the call began, so in a UI application handlers run on the UI
        ''' thread.
        ''' </summary>
        Public Event faturaKepIleIadeEdildiIptalCompleted As faturaKepIleIadeEdildiIptalCompletedEventHandler
        
        ''' <summary>
        ''' Raised once per faturayaItirazEdildiAsync call, including calls that failed or were
        ''' cancelled.
        ''' </summary>
        Public Event faturayaItirazEdildiCompleted As faturayaItirazEdildiCompletedEventHandler
        
        ''' <summary>
        ''' Raised once per faturayaItirazEdildiIptalAsync call, including calls that failed or were
        ''' cancelled.
        ''' </summary>
        Public Event faturayaItirazEdildiIptalCompleted As faturayaItirazEdildiIptalCompletedEventHandler
        
        ''' <summary>
        ''' Raised once per toplamBelgeSayisiGetirAsync call; the Integer count travels inside the
        ''' event args.
        ''' </summary>
        Public Event toplamBelgeSayisiGetirCompleted As toplamBelgeSayisiGetirCompletedEventHandler
        
        ''' <summary>
        ''' Callback invoked after an asynchronous faturaKepIleIadeEdildi call finishes. Its
        ''' parameter is typed Object because SendOrPostCallback takes a single Object, and the base
        ''' class supplies an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnfaturaKepIleIadeEdildiOperationCompleted(ByVal arg As Object)
            ' faturaKepIleIadeEdildiCompletedEvent is the hidden delegate field that Visual Basic
            ' creates for the event. When no handler is attached, the reply is discarded without
            ' building any event args.
            If (Not (Me.faturaKepIleIadeEdildiCompletedEvent) Is Nothing) Then
                ' The cast throws InvalidCastException if the callback is ever handed anything
                ' other than InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. Handlers can
                ' therefore tell a failed or cancelled call from a finished one and match it to
                ' the userState given when it started.
                RaiseEvent faturaKepIleIadeEdildiCompleted(Me, New faturaKepIleIadeEdildiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped style puts the parameters inside one element named after the method, in the
        ''' request namespace. Literal use means they are written by XmlSerializer rules without
        ''' SOAP encoding. The empty first argument sends an empty SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturaKepIleIadeEdildiIptal(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal uuid As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal gelenGiden As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' Invoke finds this method's SOAP attributes through the name string, so the string
            ' must match the method name exactly, and the array must follow the parameter order.
            ' The call blocks until the reply arrives and throws SoapException when the service
            ' returns a fault.
            Dim results() As Object = Me.Invoke("faturaKepIleIadeEdildiIptal", New Object() {uuid, gelenGiden})
            ' Element 0 holds the decoded "return" element; CType unboxes it to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the call with no userState, so the completion handler sees Nothing in UserState
        ''' and cannot tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub faturaKepIleIadeEdildiIptalAsync(ByVal uuid As String, ByVal gelenGiden As String)
            ' Forwards to the four-argument overload so that both overloads share one code path.
            Me.faturaKepIleIadeEdildiIptalAsync(uuid, gelenGiden, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back as UserState in the Completed event args, and it is also the key
        ''' that CancelAsync uses to find this call.
        ''' </summary>
        Public Overloads Sub faturaKepIleIadeEdildiIptalAsync(ByVal uuid As String, ByVal gelenGiden As String, ByVal userState As Object)
            ' The delegate is created only once, which keeps repeated asynchronous calls from
            ' allocating a new delegate each time.
            If (Me.faturaKepIleIadeEdildiIptalOperationCompleted Is Nothing) Then
                Me.faturaKepIleIadeEdildiIptalOperationCompleted = AddressOf Me.OnfaturaKepIleIadeEdildiIptalOperationCompleted
            End If
            ' Returns immediately. When the reply has been decoded,
            ' OnfaturaKepIleIadeEdildiIptalOperationCompleted is posted back to the context that
            ' was captured here.
            Me.InvokeAsync("faturaKepIleIadeEdildiIptal", New Object() {uuid, gelenGiden}, Me.faturaKepIleIadeEdildiIptalOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class's completion data into the faturaKepIleIadeEdildiIptalCompleted
        ''' event.
        ''' </summary>
        Private Sub OnfaturaKepIleIadeEdildiIptalOperationCompleted(ByVal arg As Object)
            ' Skips building event args when nothing is subscribed to
            ' faturaKepIleIadeEdildiIptalCompleted.
            If (Not (Me.faturaKepIleIadeEdildiIptalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result stays boxed inside Results until a handler reads it through
                ' the event args.
                RaiseEvent faturaKepIleIadeEdildiIptalCompleted(Me, New faturaKepIleIadeEdildiIptalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Because XmlElement is placed on the ettnList array, the array is written unwrapped:
        ''' {"a","b"} becomes two sibling ettnList elements, and an array that is Nothing writes no
        ''' ettnList element at all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturayaItirazEdildi(<System.Xml.Serialization.XmlElementAttribute("ettnList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ettnList() As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal gelenGiden As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal iptalSenaryosu As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' The three arguments must stay in signature order: ettnList, gelenGiden,
            ' iptalSenaryosu.
            Dim results() As Object = Me.Invoke("faturayaItirazEdildi", New Object() {ettnList, gelenGiden, iptalSenaryosu})
            ' Unboxes the Boolean from the first reply element; a fault has already thrown inside
            ' Invoke before this line runs.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub faturayaItirazEdildiAsync(ByVal ettnList() As String, ByVal gelenGiden As String, ByVal iptalSenaryosu As String)
            Me.faturayaItirazEdildiAsync(ettnList, gelenGiden, iptalSenaryosu, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as the blocking faturayaItirazEdildi, plus a userState that identifies
        ''' this call for cancellation and completion.
        ''' </summary>
        Public Overloads Sub faturayaItirazEdildiAsync(ByVal ettnList() As String, ByVal gelenGiden As String, ByVal iptalSenaryosu As String, ByVal userState As Object)
            ' Creates the completion delegate on the first asynchronous call only.
            If (Me.faturayaItirazEdildiOperationCompleted Is Nothing) Then
                Me.faturayaItirazEdildiOperationCompleted = AddressOf Me.OnfaturayaItirazEdildiOperationCompleted
            End If
            ' The argument array must match the one built by the blocking method, because both are
            ' serialized against the same method signature.
            Me.InvokeAsync("faturayaItirazEdildi", New Object() {ettnList, gelenGiden, iptalSenaryosu}, Me.faturayaItirazEdildiOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completed faturayaItirazEdildi call into the faturayaItirazEdildiCompleted
        ''' event.
        ''' </summary>
        Private Sub OnfaturayaItirazEdildiOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event args are built and the reply is dropped.
            If (Not (Me.faturayaItirazEdildiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent faturayaItirazEdildiCompleted(Me, New faturayaItirazEdildiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same parameters in the same layout as faturayaItirazEdildi; the two differ
        ''' only in the operation name sent to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function faturayaItirazEdildiIptal(<System.Xml.Serialization.XmlElementAttribute("ettnList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ettnList() As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal gelenGiden As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal iptalSenaryosu As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' The operation name string is the only difference from the faturayaItirazEdildi
            ' request.
            Dim results() As Object = Me.Invoke("faturayaItirazEdildiIptal", New Object() {ettnList, gelenGiden, iptalSenaryosu})
            ' Element 0 is the service's Boolean "return" value.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the four-argument overload.
        ''' </summary>
        Public Overloads Sub faturayaItirazEdildiIptalAsync(ByVal ettnList() As String, ByVal gelenGiden As String, ByVal iptalSenaryosu As String)
            Me.faturayaItirazEdildiIptalAsync(ettnList, gelenGiden, iptalSenaryosu, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is stored with the pending call so that CancelAsync and the Completed handler
        ''' can identify it.
        ''' </summary>
        Public Overloads Sub faturayaItirazEdildiIptalAsync(ByVal ettnList() As String, ByVal gelenGiden As String, ByVal iptalSenaryosu As String, ByVal userState As Object)
            ' Lazy one-time creation of the completion delegate.
            If (Me.faturayaItirazEdildiIptalOperationCompleted Is Nothing) Then
                Me.faturayaItirazEdildiIptalOperationCompleted = AddressOf Me.OnfaturayaItirazEdildiIptalOperationCompleted
            End If
            ' Non-blocking; completion arrives through
            ' OnfaturayaItirazEdildiIptalOperationCompleted.
            Me.InvokeAsync("faturayaItirazEdildiIptal", New Object() {ettnList, gelenGiden, iptalSenaryosu}, Me.faturayaItirazEdildiIptalOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises faturayaItirazEdildiIptalCompleted, but only when a handler is attached.
        ''' </summary>
        Private Sub OnfaturayaItirazEdildiIptalOperationCompleted(ByVal arg As Object)
            If (Not (Me.faturayaItirazEdildiIptalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent faturayaItirazEdildiIptalCompleted(Me, New faturayaItirazEdildiIptalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes seven string parameters. The start and end dates and times are not parsed on the
        ''' client side, so their format is whatever the service accepts. The reply is a single
        ''' Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://service.connector.uut.cs.com.tr/", ResponseNamespace:="http://service.connector.uut.cs.com.tr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function toplamBelgeSayisiGetir(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal vergiTcKimlikNo As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeTuru As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeYonu As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeBaslangicTarihi As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeBitisTarihi As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeBaslangicZamani As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal belgeBitisZamani As String) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Seven-element array in signature order. Swapping, for example, belgeBaslangicTarihi
            ' and belgeBitisTarihi would send each value under the wrong element name without
            ' raising any error.
            Dim results() As Object = Me.Invoke("toplamBelgeSayisiGetir", New Object() {vergiTcKimlikNo, belgeTuru, belgeYonu, belgeBaslangicTarihi, belgeBitisTarihi, belgeBaslangicZamani, belgeBitisZamani})
            ' Unboxes the "return" element as Integer.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the eight-argument overload.
        ''' </summary>
        Public Overloads Sub toplamBelgeSayisiGetirAsync(ByVal vergiTcKimlikNo As String, ByVal belgeTuru As String, ByVal belgeYonu As String, ByVal belgeBaslangicTarihi As String, ByVal belgeBitisTarihi As String, ByVal belgeBaslangicZamani As String, ByVal belgeBitisZamani As String)
            Me.toplamBelgeSayisiGetirAsync(vergiTcKimlikNo, belgeTuru, belgeYonu, belgeBaslangicTarihi, belgeBitisTarihi, belgeBaslangicZamani, belgeBitisZamani, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same seven strings as the blocking call, followed by the userState that tags this
        ''' pending call.
        ''' </summary>
        Public Overloads Sub toplamBelgeSayisiGetirAsync(ByVal vergiTcKimlikNo As String, ByVal belgeTuru As String, ByVal belgeYonu As String, ByVal belgeBaslangicTarihi As String, ByVal belgeBitisTarihi As String, ByVal belgeBaslangicZamani As String, ByVal belgeBitisZamani As String, ByVal userState As Object)
            ' Creates the completion delegate on first use and reuses it afterwards.
            If (Me.toplamBelgeSayisiGetirOperationCompleted Is Nothing) Then
                Me.toplamBelgeSayisiGetirOperationCompleted = AddressOf Me.OntoplamBelgeSayisiGetirOperationCompleted
            End If
            ' The argument order must match the blocking method, because both are serialized
            ' against the toplamBelgeSayisiGetir signature.
            Me.InvokeAsync("toplamBelgeSayisiGetir", New Object() {vergiTcKimlikNo, belgeTuru, belgeYonu, belgeBaslangicTarihi, belgeBitisTarihi, belgeBaslangicZamani, belgeBitisZamani}, Me.toplamBelgeSayisiGetirOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for toplamBelgeSayisiGetir; it raises the event only when a handler
        ''' is attached.
        ''' </summary>
        Private Sub OntoplamBelgeSayisiGetirOperationCompleted(ByVal arg As Object)
            If (Not (Me.toplamBelgeSayisiGetirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The count stays boxed in Results, and UserState lets the handler match the reply
                ' to the call that started it.
                RaiseEvent toplamBelgeSayisiGetirCompleted(Me, New toplamBelgeSayisiGetirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows re-exposes the base class's protected CancelAsync as Public. The cancelled call
        ''' still finishes through its Completed event, with Cancelled set to True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' The base class finds the pending call by userState. Calls started through the
            ' overloads that pass Nothing share that Nothing userState.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for an absolute URL whose host is localhost, compared without regard
        ''' to case, and whose port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and the empty string both return False before a Uri is built.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw UriFormatException
            ' instead of returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgeGonderResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(eIrsaliyeKullanici)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeleriListelePortalData)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeleriListelePortalDatav2)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gelenBelgeTutarBilgileri)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeTutarBilgileri)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(irsaliyeTarihcesiData)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(kontorAzaltResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaTarihcesiData)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeleriListeleData)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gelenBelgeDurum)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gelenBelgeDurumv2)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gelenBelgeDurumv3)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gelenBelgeDurumv4)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gelenBelgeDurumv5)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurum)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv2)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv3)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv4)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv5)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv6)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(eFaturaKullaniciExtended)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(eFaturaKullanici)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belge)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev2)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev3)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev4)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev5)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev6)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class serviceReturnType
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class wsKullaniciBilgileri
        
        ''' <summary>
        ''' Written as an unqualified kullaniciKodu element. A Nothing value leaves the element out
        ''' of the XML rather than sending it empty.
        ''' </summary>
        Private kullaniciKoduField As String
        
        ''' <summary>
        ''' Serialized exactly as set, with no transformation in this class. A Nothing value omits
        ''' the element.
        ''' </summary>
        Private sifreField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kullaniciKodu() As String
            Get
                Return Me.kullaniciKoduField
            End Get
            Set
                Me.kullaniciKoduField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sifre() As String
            Get
                Return Me.sifreField
            End Get
            Set
                Me.sifreField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class erpBilgileri
        
        ''' <summary>
        ''' Both erpBilgileri values are unqualified child elements and are omitted when Nothing.
        ''' </summary>
        Private aciklamaField As String
        
        Private kodField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property aciklama() As String
            Get
                Return Me.aciklamaField
            End Get
            Set
                Me.aciklamaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kod() As String
            Get
                Return Me.kodField
            End Get
            Set
                Me.kodField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class kalanKontorBilgisi
        
        ''' <summary>
        ''' Decimal cannot be Nothing, so on its own this field cannot show whether the element was
        ''' present. kalanFieldSpecified carries that information.
        ''' </summary>
        Private kalanField As Decimal
        
        ''' <summary>
        ''' XmlSerializer writes kalan only while this flag is True, and sets it to True when
        ''' reading a reply that contains kalan. A reply without kalan therefore leaves kalan at 0
        ''' and the flag at False.
        ''' </summary>
        Private kalanFieldSpecified As Boolean
        
        ''' <summary>
        ''' kontorBirimi has the single member ADET, which is also its default value. Only
        ''' kontorBirimiFieldSpecified shows whether the value was actually sent.
        ''' </summary>
        Private kontorBirimiField As kontorBirimi
        
        ''' <summary>
        ''' Controls whether kontorBirimi is written, and records whether it was read, following the
        ''' same rule as kalanFieldSpecified.
        ''' </summary>
        Private kontorBirimiFieldSpecified As Boolean
        
        ''' <summary>
        ''' kontorTipi has the single member FATURA, which is also its default. Only
        ''' kontorTipiFieldSpecified shows whether the value was present.
        ''' </summary>
        Private kontorTipiField As kontorTipi
        
        Private kontorTipiFieldSpecified As Boolean
        
        ''' <summary>
        ''' Decimal paired with limitAsimMiktariFieldSpecified, so a missing element and an explicit
        ''' 0 can be told apart.
        ''' </summary>
        Private limitAsimMiktariField As Decimal
        
        Private limitAsimMiktariFieldSpecified As Boolean
        
        ''' <summary>
        ''' Decimal paired with toplamAlinanFieldSpecified, following the same presence rule as
        ''' kalan.
        ''' </summary>
        Private toplamAlinanField As Decimal
        
        Private toplamAlinanFieldSpecified As Boolean
        
        ''' <summary>
        ''' A string needs no Specified flag; when it is Nothing the element is simply omitted.
        ''' </summary>
        Private vknTcknField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kalan() As Decimal
            Get
                Return Me.kalanField
            End Get
            Set
                Me.kalanField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. Setting kalan does not set this flag, so
        ''' code sending this object must also set kalanSpecified to True, or kalan is dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property kalanSpecified() As Boolean
            Get
                Return Me.kalanFieldSpecified
            End Get
            Set
                Me.kalanFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kontorBirimi() As kontorBirimi
            Get
                Return Me.kontorBirimiField
            End Get
            Set
                Me.kontorBirimiField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for kontorBirimi to be written, even when its value is ADET.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property kontorBirimiSpecified() As Boolean
            Get
                Return Me.kontorBirimiFieldSpecified
            End Get
            Set
                Me.kontorBirimiFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kontorTipi() As kontorTipi
            Get
                Return Me.kontorTipiField
            End Get
            Set
                Me.kontorTipiField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for kontorTipi to be written, even when its value is FATURA.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property kontorTipiSpecified() As Boolean
            Get
                Return Me.kontorTipiFieldSpecified
            End Get
            Set
                Me.kontorTipiFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property limitAsimMiktari() As Decimal
            Get
                Return Me.limitAsimMiktariField
            End Get
            Set
                Me.limitAsimMiktariField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True alongside limitAsimMiktari for that value to be serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property limitAsimMiktariSpecified() As Boolean
            Get
                Return Me.limitAsimMiktariFieldSpecified
            End Get
            Set
                Me.limitAsimMiktariFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property toplamAlinan() As Decimal
            Get
                Return Me.toplamAlinanField
            End Get
            Set
                Me.toplamAlinanField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True alongside toplamAlinan for that value to be serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property toplamAlinanSpecified() As Boolean
            Get
                Return Me.toplamAlinanFieldSpecified
            End Get
            Set
                Me.toplamAlinanFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property vknTckn() As String
            Get
                Return Me.vknTcknField
            End Get
            Set
                Me.vknTcknField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class mukellefEFaturaKayit
        
        ''' <summary>
        ''' Each array entry becomes its own efaturaKullaniciListesi element, with no wrapper
        ''' element around them. Because IsNullable is True, Nothing entries are written as elements
        ''' marked xsi:nil instead of being skipped.
        ''' </summary>
        Private efaturaKullaniciListesiField() As eFaturaKullanici
        
        ''' <summary>
        ''' Unqualified element that is omitted when Nothing.
        ''' </summary>
        Private vergiTcKimlikNoField As String
        
        <System.Xml.Serialization.XmlElementAttribute("efaturaKullaniciListesi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property efaturaKullaniciListesi() As eFaturaKullanici()
            Get
                Return Me.efaturaKullaniciListesiField
            End Get
            Set
                Me.efaturaKullaniciListesiField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property vergiTcKimlikNo() As String
            Get
                Return Me.vergiTcKimlikNoField
            End Get
            Set
                Me.vergiTcKimlikNoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class eFaturaKullanici
        Inherits serviceReturnType
        
        ''' <summary>
        ''' eFaturaKullanici inherits serviceReturnType, whose XmlInclude list lets the serializer
        ''' read and write it wherever a serviceReturnType is declared, tagged with xsi:type.
        ''' </summary>
        Private etiketField As String
        
        ''' <summary>
        ''' A Boolean with no Specified flag is always written. When a reply omits it, the value
        ''' reads as False.
        ''' </summary>
        Private kamuKurulusuField As Boolean
        
        ''' <summary>
        ''' Kept as a string, so the client does not parse or validate the timestamp format.
        ''' </summary>
        Private kayitZamaniField As String
        
        Private unvanField As String
        
        Private vergiTcKimlikNoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property etiket() As String
            Get
                Return Me.etiketField
            End Get
            Set
                Me.etiketField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kamuKurulusu() As Boolean
            Get
                Return Me.kamuKurulusuField
            End Get
            Set
                Me.kamuKurulusuField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kayitZamani() As String
            Get
                Return Me.kayitZamaniField
            End Get
            Set
                Me.kayitZamaniField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property unvan() As String
            Get
                Return Me.unvanField
            End Get
            Set
                Me.unvanField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property vergiTcKimlikNo() As String
            Get
                Return Me.vergiTcKimlikNoField
            End Get
            Set
                Me.vergiTcKimlikNoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class gidenBelgeleriIndirPortalParametreleri
        
        ''' <summary>
        ''' Every member of this class is a string or a string array. Dates, the page count and
        ''' codes pass through unparsed, in whatever format the caller supplies.
        ''' </summary>
        Private baslangicGonderimTarihiField As String
        
        ''' <summary>
        ''' Written as repeated belgeEttnListesi elements with no wrapper. Nothing entries become
        ''' xsi:nil elements because IsNullable is True.
        ''' </summary>
        Private belgeEttnListesiField() As String
        
        Private belgeFormatiField As String
        
        Private belgeTuruField As String
        
        Private bitisGonderimTarihiField As String
        
        Private faturaBaslangicTarihiField As String
        
        Private faturaBitisTarihiField As String
        
        Private kaynakField As String
        
        ''' <summary>
        ''' A String rather than a number, so the caller controls its textual form, and no numeric
        ''' range is checked here.
        ''' </summary>
        Private pageCountField As String
        
        Private vergiTcKimlikNoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property baslangicGonderimTarihi() As String
            Get
                Return Me.baslangicGonderimTarihiField
            End Get
            Set
                Me.baslangicGonderimTarihiField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("belgeEttnListesi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property belgeEttnListesi() As String()
            Get
                Return Me.belgeEttnListesiField
            End Get
            Set
                Me.belgeEttnListesiField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeFormati() As String
            Get
                Return Me.belgeFormatiField
            End Get
            Set
                Me.belgeFormatiField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeTuru() As String
            Get
                Return Me.belgeTuruField
            End Get
            Set
                Me.belgeTuruField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property bitisGonderimTarihi() As String
            Get
                Return Me.bitisGonderimTarihiField
            End Get
            Set
                Me.bitisGonderimTarihiField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property faturaBaslangicTarihi() As String
            Get
                Return Me.faturaBaslangicTarihiField
            End Get
            Set
                Me.faturaBaslangicTarihiField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property faturaBitisTarihi() As String
            Get
                Return Me.faturaBitisTarihiField
            End Get
            Set
                Me.faturaBitisTarihiField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kaynak() As String
            Get
                Return Me.kaynakField
            End Get
            Set
                Me.kaynakField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property pageCount() As String
            Get
                Return Me.pageCountField
            End Get
            Set
                Me.pageCountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property vergiTcKimlikNo() As String
            Get
                Return Me.vergiTcKimlikNoField
            End Get
            Set
                Me.vergiTcKimlikNoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' XmlSerializer writes the member name as text. A reply value that matches no member makes
    ''' deserialization throw InvalidOperationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Public Enum kontorBirimi
        
        ''' <summary>
        ''' ADET is the only member, so it is also the value an unset kontorBirimi field holds.
        ''' </summary>
        ADET
    End Enum
    
    ''' <summary>
    ''' Serialized by member name, like kontorBirimi. Unknown values in a reply make deserialization
    ''' throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Public Enum kontorTipi
        
        ''' <summary>
        ''' FATURA is the only member and also the default value of any kontorTipi field.
        ''' </summary>
        FATURA
    End Enum
    
End Namespace
