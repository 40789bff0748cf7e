' Holds the XML message types for an XML web service's operations, plus the event-argument types
' that deliver results of asynchronous calls. Request classes carry a string input, sometimes with
' a belge or dosyaInput payload. Response and wrapper classes pair an earsivServiceResult with
' optional output. XmlSerializer maps each public property to an unqualified child element inside
' the service namespace declared on its type, so property names and attributes fix the wire
' format. The CompletedEventArgs classes take a positional results array from the asynchronous
' call path and expose typed views of its slots, rethrowing any stored failure before a slot is
' read.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace tr.com.efinans.earsivconnector
    
    ''' <summary>
    ''' Status-only response body. XmlType ties the class to the service namespace, so an incoming
    ''' element binds to this type only when its namespace matches. DebuggerStepThrough makes the
    ''' debugger step over these trivial accessors. Serializable also allows runtime serialization
    ''' of the private fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class raporBolumSilResponse
        
        ''' <summary>
        ''' Backing store for [return]. It stays Nothing when a received response has no return
        ''' element, because the serializer then never calls the setter.
        ''' </summary>
        Private returnField As earsivServiceResult
        
        ''' <summary>
        ''' Unqualified form writes the child as a plain return element with no namespace prefix,
        ''' even though the parent type is namespaced. The brackets let the Visual Basic keyword
        ''' Return serve as the property name.
        ''' </summary>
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
    ''' Request body carrying a single string key and nothing else.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class raporBolumSil
        
        ''' <summary>
        ''' A Nothing value is omitted from the serialized request rather than written as an empty
        ''' element, because the attribute does not set IsNullable.
        ''' </summary>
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
    ''' Response that pairs the status result with a list of faturaDTO entries rather than a single
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaListeSorgulaPortalResponse
        
        Private returnField As earsivServiceResult
        
        ''' <summary>
        ''' Holds every received output element in arrival order. It stays Nothing when none arrive.
        ''' </summary>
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
        ''' Naming the element on an array property makes XmlSerializer flatten the array, with no
        ''' wrapping list element. Three items are written as three sibling output elements, and on
        ''' reading each output element becomes one array entry.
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
    ''' One-string request. The class does no checking, so the string is sent exactly as the caller
    ''' set it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaListeSorgulaPortal
        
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
    ''' Returns a single belge beside the status result, unlike faturaListeSorgulaPortalResponse,
    ''' which returns an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaTaslakOnizlemeResponse
        
        Private returnField As earsivServiceResult
        
        ''' <summary>
        ''' Populated from the nested output element. Its contents follow the XML rules declared on
        ''' the belge type itself.
        ''' </summary>
        Private outputField As belge
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As earsivServiceResult
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property output() As belge
            Get
                Return Me.outputField
            End Get
            Set
                Me.outputField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same one-string shape as faturaListeSorgulaPortal, but a distinct class, so it keeps its own
    ''' XML type name in the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaTaslakOnizleme
        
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
    ''' Empty base whose XmlInclude registers eFaturaKullanici with the serializer. When a member
    ''' declared as serviceReturnType holds an eFaturaKullanici, the serializer writes an xsi:type
    ''' marker and can read it back as the derived class. Without the include, serializing such an
    ''' instance throws InvalidOperationException because the type is not expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(eFaturaKullanici))>  _
    Public Class serviceReturnType
    End Class
    
    ''' <summary>
    ''' Carries all of its data itself, since the base declares no members. Code holding a
    ''' serviceReturnType reference must test for or cast to this class before reading these values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class eFaturaKullanici
        Inherits serviceReturnType
        
        Private etiketField As String
        
        ''' <summary>
        ''' A Boolean with no Specified companion is written on every serialization, as false when
        ''' never set. It reads back as False when the element is missing, so absence and an
        ''' explicit false look the same.
        ''' </summary>
        Private kamuKurulusuField As Boolean
        
        ''' <summary>
        ''' Stored as a string, so the serializer keeps whatever text arrives without parsing or
        ''' validating it.
        ''' </summary>
        Private kayitZamaniField As String
        
        Private unvanField As String
        
        ''' <summary>
        ''' Also a string, so every character, including leading zeros, is kept exactly as received.
        ''' </summary>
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
    
    ''' <summary>
    ''' Request whose single string field shares its name and type with a field of eFaturaKullanici,
    ''' so a value can move between them without conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class eFaturaKayitliKullaniciListele
        
        Private kayitZamaniField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kayitZamani() As String
            Get
                Return Me.kayitZamaniField
            End Get
            Set
                Me.kayitZamaniField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One-string request with exactly the same member layout as ePostaDurumSorgula further down.
    ''' The two differ on the wire only by their type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class servisSaglayicidanEpostaDurumSorgula
        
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
    ''' Response with two independent string outputs beside the status result. Either string is
    ''' Nothing when its element is absent, so each needs its own null check even when [return] is
    ''' present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class doubleStringOutputWrapper
        
        Private outputDurumField As String
        
        Private outputEpostaField As String
        
        Private returnField As earsivServiceResult
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property outputDurum() As String
            Get
                Return Me.outputDurumField
            End Get
            Set
                Me.outputDurumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property outputEposta() As String
            Get
                Return Me.outputEpostaField
            End Get
            Set
                Me.outputEpostaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared after the two strings here, whereas most other responses in this namespace
        ''' declare the status result first.
        ''' </summary>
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
    ''' Single string request with the same layout as servisSaglayicidanEpostaDurumSorgula.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class ePostaDurumSorgula
        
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
    ''' Status-only response, laid out like raporBolumSilResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaItirazEtResponse
        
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
    ''' Request holding one string input, with no payload object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaItirazEt
        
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
    ''' The return value here is a plain Boolean rather than an earsivServiceResult. A missing
    ''' element therefore reads back as False and cannot be told apart from an explicit false.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class efaturaKullanicisiResponse
        
        ''' <summary>
        ''' Value-type field, so the serializer emits it even when it was never assigned.
        ''' </summary>
        Private returnField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As Boolean
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request holding one string, typed and named like the matching members of eFaturaKullanici.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class efaturaKullanicisi
        
        Private vergiTcKimlikNoField As String
        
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
    ''' Request carrying both a string input and a full belge. The belge is serialized in place as a
    ''' nested fatura element, so its own properties follow the belge type's XML rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaOlustur
        
        Private inputField As String
        
        ''' <summary>
        ''' When Nothing, the fatura element is omitted and only input is sent.
        ''' </summary>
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
    ''' Status-only response for the two-string request below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class aliciEpostaEkleSilGuncelleResponse
        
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
    ''' Request with two separate optional strings and no generic input field. Each one is omitted
    ''' when Nothing, so the caller can send just one of them by leaving the other unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class aliciEpostaEkleSilGuncelle
        
        Private inputGuncellenecekEpostaField As String
        
        Private inputSilinecekEpostaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property inputGuncellenecekEposta() As String
            Get
                Return Me.inputGuncellenecekEpostaField
            End Get
            Set
                Me.inputGuncellenecekEpostaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property inputSilinecekEposta() As String
            Get
                Return Me.inputSilinecekEpostaField
            End Get
            Set
                Me.inputSilinecekEpostaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Status-only response, shaped like faturaItirazEtResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class topluFaturaPaketDosyaGonderResponse
        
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
    ''' Request pairing the input string with a belge payload, reusing the same belge type as
    ''' faturaOlustur under a different element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class topluFaturaPaketDosyaGonder
        
        Private inputField As String
        
        ''' <summary>
        ''' Serialized as a nested paketDosyaZip element. The content travels inside belge, not as a
        ''' byte array on this class.
        ''' </summary>
        Private paketDosyasiZipField As belge
        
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
        Public Property paketDosyasiZip() As belge
            Get
                Return Me.paketDosyasiZipField
            End Get
            Set
                Me.paketDosyasiZipField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the same two members as faturaTaslakOnizlemeResponse, with output declared first.
    ''' After deserialization, callers read either type the same way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class belgeOutputWrapper
        
        Private outputField As belge
        
        Private returnField As earsivServiceResult
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property output() As belge
            Get
                Return Me.outputField
            End Get
            Set
                Me.outputField = value
            End Set
        End Property
        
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
    ''' One-string request with no payload object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class okcRaporBolumAl
        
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
    ''' Status-only response for okcRaporKaydet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class okcRaporKaydetResponse
        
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
    ''' File payload of raw bytes plus an optional format tag controlled by a companion Specified
    ''' flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class dosyaInput
        
        ''' <summary>
        ''' Encoded by the serializer as base64 text, where every 3 bytes become 4 characters; for
        ''' example, 6 bytes encode to 8 characters. A Nothing array omits the element.
        ''' </summary>
        Private belgeIcerigiField() As Byte
        
        ''' <summary>
        ''' Holds UBL, the zero member and the enum's only member, even when never assigned.
        ''' </summary>
        Private genelBelgeFormatEnumField As genelBelgeFormatEnum
        
        ''' <summary>
        ''' Presence switch for the format element. It starts False, so a new instance sends no
        ''' format.
        ''' </summary>
        Private genelBelgeFormatEnumFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary")>  _
        Public Property belgeIcerigi() As Byte()
            Get
                Return Me.belgeIcerigiField
            End Get
            Set
                Me.belgeIcerigiField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes this element only while genelBelgeFormatEnumSpecified is True, so
        ''' assigning UBL alone yields XML with no format element. On reading, the serializer sets
        ''' the flag to True when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property genelBelgeFormatEnum() As genelBelgeFormatEnum
            Get
                Return Me.genelBelgeFormatEnumField
            End Get
            Set
                Me.genelBelgeFormatEnumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag off the wire. The serializer pairs the Specified suffix with
        ''' the property of the same base name and uses the flag only to decide whether that element
        ''' is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property genelBelgeFormatEnumSpecified() As Boolean
            Get
                Return Me.genelBelgeFormatEnumFieldSpecified
            End Get
            Set
                Me.genelBelgeFormatEnumFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request combining input with a dosyaInput. To send the format tag, set both
    ''' rapor.genelBelgeFormatEnum and rapor.genelBelgeFormatEnumSpecified.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class okcRaporKaydet
        
        Private inputField As String
        
        ''' <summary>
        ''' When Nothing, the rapor element is left out and only input is serialized.
        ''' </summary>
        Private raporField As dosyaInput
        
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
        Public Property rapor() As dosyaInput
            Get
                Return Me.raporField
            End Get
            Set
                Me.raporField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for the asynchronous completion of an operation that yields one
    ''' earsivServiceResult. Only code in the same assembly can build it, through the Friend
    ''' constructor, passing the results array from the completed call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaItirazEtCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Positional results from the completed call; slot 0 holds the operation's return value.
        ''' The constructor stores the array reference itself, so later changes to that array are
        ''' visible here.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Exception, cancelled flag and user state go to AsyncCompletedEventArgs, which exposes
        ''' them as Error, Cancelled and UserState. Only results is kept by this class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                ' Throws before any slot is touched. A stored Error comes back wrapped in
                ' TargetInvocationException, and otherwise a cancelled call raises
                ' InvalidOperationException, so results is never read after a failure.
                Me.RaiseExceptionIfNecessary
                ' CType returns Nothing when slot 0 is Nothing and throws InvalidCastException if
                ' it holds another type. A Nothing array raises NullReferenceException and an
                ' empty one raises IndexOutOfRangeException.
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same single-slot layout as faturaItirazEtCompletedEventArgs, but a distinct type, so
    ''' handlers for the two operations cannot be mixed up.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaItirazKaldirCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                ' Failure check first; a cancelled call surfaces as InvalidOperationException here
                ' instead of returning Nothing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-slot layout: slot 0 is the status result returned by the call and slot 1 is the
    ''' faturaDTO array. Results must hold at least two entries before output can be read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaListeSorgulaCountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
        
        ''' <summary>
        ''' Guarded by the same failure check as Result, so neither getter hands back data from a
        ''' failed or cancelled call.
        ''' </summary>
        Public ReadOnly Property output() As faturaDTO()
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot yields a Nothing array, not an empty one, so callers must check
                ' before taking Length.
                Return CType(Me.results(1),faturaDTO())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The slots are reversed relative to the count event: slot 0 is the String return value and
    ''' slot 1 the status result, exposed as [return]. For results = {"A1", r}, Result gives "A1"
    ''' and [return] gives r.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaNoUretCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Casting slot 0 to String throws InvalidCastException if the array was filled in
                ' the status-first order.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        Public ReadOnly Property [return]() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 1, so an array with only one entry makes this getter throw
                ' IndexOutOfRangeException while Result still works.
                Return CType(Me.results(1),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' belge at slot 0 and status at slot 1, the same layout as faturaOlusturExtCompletedEventArgs
    ''' and faturaSorgulaExtCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaOlusturCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As belge
            Get
                Me.RaiseExceptionIfNecessary
                ' The belge returned here is the array's own object, so changes made through it
                ' are seen by any other reader of the same event data.
                Return CType(Me.results(0),belge)
            End Get
        End Property
        
        Public ReadOnly Property [return]() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout as faturaOlusturCompletedEventArgs. It is a separate type, so each operation
    ''' raises its own completion event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaOlusturExtCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As belge
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),belge)
            End Get
        End Property
        
        Public ReadOnly Property [return]() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Status result taken from slot 1, after the same Error and Cancelled check as
                ' Result.
                Return CType(Me.results(1),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' belge in slot 0 and status in slot 1, matching the other Ext event data class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaSorgulaExtCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As belge
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing here can mean the call returned no belge. Inspect [return] to learn why.
                Return CType(Me.results(0),belge)
            End Get
        End Property
        
        Public ReadOnly Property [return]() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot event data: Result is the only typed view and reads slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class aliciEpostaEkleSilGuncelleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes just the status result at slot 0. Any further entries in results are ignored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ePostaGonderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a status-only operation. Reading Result rethrows the stored Error, if any,
    ''' before the cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaIptalEtCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same one-slot pattern as faturaIptalEtCompletedEventArgs, kept separate so each operation
    ''' raises its own event type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaIptaliKaldirCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Format tag used by dosyaInput. Its single member is written to XML as the text UBL, and any
    ''' other text in a received document makes deserialization throw InvalidOperationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Enum genelBelgeFormatEnum
        
        ''' <summary>
        ''' As the zero member, this is also the value of any genelBelgeFormatEnum field that was
        ''' never assigned.
        ''' </summary>
        UBL
    End Enum
    
End Namespace
