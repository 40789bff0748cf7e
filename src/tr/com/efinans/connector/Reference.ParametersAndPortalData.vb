' Defines plain data classes that XmlSerializer writes to, and reads back from, the XML elements
' exchanged with a web service. There are request parameter sets for sending one document,
' querying incoming documents, checking outgoing document status and listing outgoing documents,
' plus record and response types returned by the service. Every property only reads or writes one
' private backing field, so nothing here is checked, trimmed, defaulted or converted, and dates,
' counts and identifiers all travel as unparsed strings. The serialization attributes alone decide
' the wire shape: the type namespace, unqualified child elements, base64 text for byte arrays,
' repeated flat elements for string arrays, and an ignored Specified flag for the one optional
' Boolean. The classes share no state and need no particular order of calls; a caller fills an
' object, serializes it, and reads deserialized objects the same way.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace tr.com.efinans.connector
    
    ''' <summary>
    ''' Parameter set that carries one document payload in veri, an optional XSLT payload in
    ''' xsltVeri, and string fields describing them. XmlType puts the type in the service namespace,
    ''' while every XmlElement below uses Unqualified form, so child elements are written without a
    ''' namespace; changing either setting changes the element names a peer has to match.
    ''' Serializable lets runtime serialization copy the private fields, DebuggerStepThrough makes
    ''' the debugger skip the trivial accessors, and DesignerCategory code keeps the class out of
    ''' the visual designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Public Class gidenBelgeParametreleri
        
        ''' <summary>
        ''' A single string here, whereas gelenBelgeParametreleri declares alanEtiket as a String
        ''' array, so one value per instance is sent under this type.
        ''' </summary>
        Private alanEtiketField As String
        
        ''' <summary>
        ''' Nothing in this class computes this value from veri or compares it against veri;
        ''' whatever string the caller sets is sent unchanged, even after veri is replaced.
        ''' </summary>
        Private belgeHashField As String
        
        Private belgeNoField As String
        
        Private belgeTuruField As String
        
        Private belgeVersiyonField As String
        
        Private donusTipiVersiyonField As String
        
        Private erpKoduField As String
        
        Private gonderenEtiketField As String
        
        Private mimeTypeField As String
        
        Private subeKoduField As String
        
        Private vergiTcKimlikNoField As String
        
        ''' <summary>
        ''' Held by reference: the setter stores the caller's array rather than a copy, so changing
        ''' that array's bytes after assignment but before serialization changes what is sent.
        ''' </summary>
        Private veriField() As Byte
        
        Private xsltAdiField As String
        
        ''' <summary>
        ''' Same reference rule as veriField; it is independent of xsltAdiField, and the class does
        ''' not require that both, either or neither be set.
        ''' </summary>
        Private xsltVeriField() As Byte
        
        ''' <summary>
        ''' Every property in this class follows one pattern: the getter returns the backing field
        ''' and the setter overwrites it, with no validation. The element is not nullable, so a
        ''' property left at Nothing is simply omitted from the XML, and on read a missing element
        ''' leaves the property at Nothing; an unset string and an absent element look the same.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property alanEtiket() As String
            Get
                Return Me.alanEtiketField
            End Get
            Set
                Me.alanEtiketField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeHash() As String
            Get
                Return Me.belgeHashField
            End Get
            Set
                Me.belgeHashField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeNo() As String
            Get
                Return Me.belgeNoField
            End Get
            Set
                Me.belgeNoField = value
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
        Public Property belgeVersiyon() As String
            Get
                Return Me.belgeVersiyonField
            End Get
            Set
                Me.belgeVersiyonField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property donusTipiVersiyon() As String
            Get
                Return Me.donusTipiVersiyonField
            End Get
            Set
                Me.donusTipiVersiyonField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property erpKodu() As String
            Get
                Return Me.erpKoduField
            End Get
            Set
                Me.erpKoduField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gonderenEtiket() As String
            Get
                Return Me.gonderenEtiketField
            End Get
            Set
                Me.gonderenEtiketField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A free string; nothing here ties it to the bytes actually held in veri or checks it
        ''' against them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mimeType() As String
            Get
                Return Me.mimeTypeField
            End Get
            Set
                Me.mimeTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property subeKodu() As String
            Get
                Return Me.subeKoduField
            End Get
            Set
                Me.subeKoduField = value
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
        
        ''' <summary>
        ''' DataType base64Binary makes XmlSerializer write the bytes as base64 text and decode them
        ''' on read. Each group of 3 bytes becomes 4 characters, so a 3-byte array is sent as 4
        ''' characters and a 4-byte array as 8, the last group padded with two equals signs; the
        ''' text on the wire is therefore about a third larger than the array. A Nothing array
        ''' writes no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary")>  _
        Public Property veri() As Byte()
            Get
                Return Me.veriField
            End Get
            Set
                Me.veriField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property xsltAdi() As String
            Get
                Return Me.xsltAdiField
            End Get
            Set
                Me.xsltAdiField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Encoded as base64 like veri; because a Nothing array is left out entirely, a request can
        ''' carry xsltAdi alone, xsltVeri alone, both or neither.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary")>  _
        Public Property xsltVeri() As Byte()
            Get
                Return Me.xsltVeriField
            End Get
            Set
                Me.xsltVeriField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Query parameter set. Unlike gidenBelgeParametreleri, three of its filters are String arrays
    ''' written as repeated elements, and one Boolean is optional through a Specified flag, which
    ''' changes how unset values appear on the wire. Namespace, element form and class attributes
    ''' behave as described for the classes above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Public Class gelenBelgeParametreleri
        
        ''' <summary>
        ''' Array reference stored as given; entries may be Nothing, and each entry becomes its own
        ''' alanEtiket element when serialized.
        ''' </summary>
        Private alanEtiketField() As String
        
        Private belgeFormatiField As String
        
        Private belgeTuruField As String
        
        Private belgeVersiyonField As String
        
        ''' <summary>
        ''' A Boolean always has a value, defaulting to False, so whether it reaches the XML is
        ''' decided by belgelerAlindiMiFieldSpecified rather than by this field.
        ''' </summary>
        Private belgelerAlindiMiField As Boolean
        
        ''' <summary>
        ''' Defaults to False, which means a freshly created instance does not send belgelerAlindiMi
        ''' at all until this flag is set to True.
        ''' </summary>
        Private belgelerAlindiMiFieldSpecified As Boolean
        
        Private donusTipiVersiyonField As String
        
        Private entegrasyonHedefiField As String
        
        Private erpKoduField As String
        
        Private ettnField() As String
        
        Private faturaTarihiBaslangicField As String
        
        Private faturaTarihiBitisField As String
        
        Private gelisTarihiBaslangicField As String
        
        Private gelisTarihiBitisField As String
        
        Private gonderenEtiketField() As String
        
        Private onayDurumField As String
        
        Private sonAlinanBelgeSiraNumarasiField As String
        
        Private subeKoduField As String
        
        Private vergiTcKimlikNoField As String
        
        ''' <summary>
        ''' Naming the element alanEtiket without an XmlArray attribute makes the array serialize as
        ''' repeated alanEtiket elements directly inside the parent, with no wrapper element.
        ''' IsNullable true writes a Nothing entry as an empty element marked xsi:nil; for example,
        ''' an array holding "X" and Nothing yields two alanEtiket elements, the second one nil. A
        ''' Nothing array and an empty array both produce no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("alanEtiket", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property alanEtiket() As String()
            Get
                Return Me.alanEtiketField
            End Get
            Set
                Me.alanEtiketField = value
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
        Public Property belgeVersiyon() As String
            Get
                Return Me.belgeVersiyonField
            End Get
            Set
                Me.belgeVersiyonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer pairs this property with belgelerAlindiMiSpecified by name: while that
        ''' flag is False the element is left out whatever value is held here. Example: setting this
        ''' to True alone sends nothing; setting it to False with the flag True sends an explicit
        ''' false element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgelerAlindiMi() As Boolean
            Get
                Return Me.belgelerAlindiMiField
            End Get
            Set
                Me.belgelerAlindiMiField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire. On read, XmlSerializer sets it to True
        ''' when a belgelerAlindiMi element was present, so a False flag after deserialization means
        ''' the element was absent, not that its value was false.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property belgelerAlindiMiSpecified() As Boolean
            Get
                Return Me.belgelerAlindiMiFieldSpecified
            End Get
            Set
                Me.belgelerAlindiMiFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property donusTipiVersiyon() As String
            Get
                Return Me.donusTipiVersiyonField
            End Get
            Set
                Me.donusTipiVersiyonField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property entegrasyonHedefi() As String
            Get
                Return Me.entegrasyonHedefiField
            End Get
            Set
                Me.entegrasyonHedefiField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property erpKodu() As String
            Get
                Return Me.erpKoduField
            End Get
            Set
                Me.erpKoduField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same flat-array rules as alanEtiket: each entry becomes one ettn element in array order,
        ''' and Nothing entries are written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ettn", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property ettn() As String()
            Get
                Return Me.ettnField
            End Get
            Set
                Me.ettnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date bounds in this class are strings, so no format, time zone or range is checked here;
        ''' a start later than its end, or text that is not a date at all, is passed on unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property faturaTarihiBaslangic() As String
            Get
                Return Me.faturaTarihiBaslangicField
            End Get
            Set
                Me.faturaTarihiBaslangicField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property faturaTarihiBitis() As String
            Get
                Return Me.faturaTarihiBitisField
            End Get
            Set
                Me.faturaTarihiBitisField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gelisTarihiBaslangic() As String
            Get
                Return Me.gelisTarihiBaslangicField
            End Get
            Set
                Me.gelisTarihiBaslangicField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gelisTarihiBitis() As String
            Get
                Return Me.gelisTarihiBitisField
            End Get
            Set
                Me.gelisTarihiBitisField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized with the same repeated-element and nil rules as alanEtiket, but under the
        ''' gonderenEtiket element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("gonderenEtiket", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property gonderenEtiket() As String()
            Get
                Return Me.gonderenEtiketField
            End Get
            Set
                Me.gonderenEtiketField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property onayDurum() As String
            Get
                Return Me.onayDurumField
            End Get
            Set
                Me.onayDurumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text, not a number, so no arithmetic or ordering happens here; "010" and "10"
        ''' are sent as two different strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sonAlinanBelgeSiraNumarasi() As String
            Get
                Return Me.sonAlinanBelgeSiraNumarasiField
            End Get
            Set
                Me.sonAlinanBelgeSiraNumarasiField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property subeKodu() As String
            Get
                Return Me.subeKoduField
            End Get
            Set
                Me.subeKoduField = value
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
    ''' Status query filter set. Its identity field is named vknTckn, whereas the other parameter
    ''' classes use vergiTcKimlikNo or vkn, so values cannot be moved between these classes by
    ''' matching element names. Every member is a string or String array and is sent only when not
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Public Class gidenBelgelerDurumSorgulaPortalParametreleri
        
        Private baslangicOlusturulmaTarihiField As String
        
        ''' <summary>
        ''' Array reference stored as given; each entry becomes one belgeEttnListesi element, with
        ''' Nothing entries written as nil.
        ''' </summary>
        Private belgeEttnListesiField() As String
        
        Private belgeTuruField As String
        
        Private belgeVersiyonField As String
        
        Private bitisOlusturulmaTarihiField As String
        
        Private faturaBaslangicTarihiField As String
        
        Private faturaBitisTarihiField As String
        
        Private vknTcknField As String
        
        ''' <summary>
        ''' Paired with bitisOlusturulmaTarihi to form a range, and faturaBaslangicTarihi with
        ''' faturaBitisTarihi form a second one; all four are independent strings and nothing here
        ''' requires that both ends of a range be set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property baslangicOlusturulmaTarihi() As String
            Get
                Return Me.baslangicOlusturulmaTarihiField
            End Get
            Set
                Me.baslangicOlusturulmaTarihiField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No XmlArray wrapper is declared, so despite the list-like name the values appear as
        ''' sibling belgeEttnListesi elements, not inside a single list element.
        ''' </summary>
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
        Public Property belgeTuru() As String
            Get
                Return Me.belgeTuruField
            End Get
            Set
                Me.belgeTuruField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeVersiyon() As String
            Get
                Return Me.belgeVersiyonField
            End Get
            Set
                Me.belgeVersiyonField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property bitisOlusturulmaTarihi() As String
            Get
                Return Me.bitisOlusturulmaTarihiField
            End Get
            Set
                Me.bitisOlusturulmaTarihiField = value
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
        Public Property vknTckn() As String
            Get
                Return Me.vknTcknField
            End Get
            Set
                Me.vknTcknField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Status parameter set that can carry a single belgeNo, a belgeNoList, or both. Nothing here
    ''' makes them exclusive: each is written whenever it is not Nothing, and belgeNoTipi and
    ''' belgeTuru are sent alongside as plain strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Public Class gidenBelgeDurumParametreleri
        
        Private belgeNoField As String
        
        Private belgeNoListField() As String
        
        ''' <summary>
        ''' Plain string with no enumeration behind it, so any text the caller sets is accepted and
        ''' sent.
        ''' </summary>
        Private belgeNoTipiField As String
        
        Private belgeTuruField As String
        
        Private donusTipiVersiyonField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeNo() As String
            Get
                Return Me.belgeNoField
            End Get
            Set
                Me.belgeNoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as repeated belgeNoList elements directly under the parent; a Nothing entry
        ''' becomes a nil element, and a Nothing array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("belgeNoList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property belgeNoList() As String()
            Get
                Return Me.belgeNoListField
            End Get
            Set
                Me.belgeNoListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeNoTipi() As String
            Get
                Return Me.belgeNoTipiField
            End Get
            Set
                Me.belgeNoTipiField = value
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
        Public Property donusTipiVersiyon() As String
            Get
                Return Me.donusTipiVersiyonField
            End Get
            Set
                Me.donusTipiVersiyonField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Listing parameter set with a sending-date range, an invoice-date range, an ettn list, paging
    ''' and a kaynak filter. It names its identity field vergiTcKimlikNo, unlike vknTckn in the
    ''' status query class and vkn in gidenBelgeleriListeleParametreleri.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Public Class gidenBelgeleriListelePortalParametreleri
        
        Private baslangicGonderimTarihiField As String
        
        Private belgeEttnListesiField() As String
        
        Private belgeTuruField As String
        
        Private belgeVersiyonField As String
        
        Private bitisGonderimTarihiField As String
        
        Private faturaBaslangicTarihiField As String
        
        Private faturaBitisTarihiField As String
        
        Private kaynakField As String
        
        ''' <summary>
        ''' A String, not an Integer, so the value is never parsed here; "0", "-1" or non-numeric
        ''' text is sent exactly as set.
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
        
        ''' <summary>
        ''' Same flat-array behaviour as in gidenBelgelerDurumSorgulaPortalParametreleri: sibling
        ''' belgeEttnListesi elements, nil for Nothing entries, none for a Nothing array.
        ''' </summary>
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
        Public Property belgeTuru() As String
            Get
                Return Me.belgeTuruField
            End Get
            Set
                Me.belgeTuruField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeVersiyon() As String
            Get
                Return Me.belgeVersiyonField
            End Get
            Set
                Me.belgeVersiyonField = value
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
        
        ''' <summary>
        ''' Free-text filter with no allowed-value list in this class; the same element name also
        ''' appears as a field of gidenBelgeleriListelePortalData.
        ''' </summary>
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
    ''' Smaller listing parameter set with two independent date ranges, one on baslangicBelgeTarihi
    ''' and bitisBelgeTarihi and one on baslangicGonderimTarihi and bitisGonderimTarihi, plus
    ''' belgeTuru and vkn. All six members are strings, so unset ones are omitted and set ones pass
    ''' unchecked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Public Class gidenBelgeleriListeleParametreleri
        
        Private baslangicBelgeTarihiField As String
        
        Private baslangicGonderimTarihiField As String
        
        Private belgeTuruField As String
        
        Private bitisBelgeTarihiField As String
        
        Private bitisGonderimTarihiField As String
        
        Private vknField As String
        
        ''' <summary>
        ''' Neither end of either range is required here, so a range with only a start or only an
        ''' end is sent as such.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property baslangicBelgeTarihi() As String
            Get
                Return Me.baslangicBelgeTarihiField
            End Get
            Set
                Me.baslangicBelgeTarihiField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property baslangicGonderimTarihi() As String
            Get
                Return Me.baslangicGonderimTarihiField
            End Get
            Set
                Me.baslangicGonderimTarihiField = value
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
        Public Property bitisBelgeTarihi() As String
            Get
                Return Me.bitisBelgeTarihiField
            End Get
            Set
                Me.bitisBelgeTarihiField = value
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
        Public Property vkn() As String
            Get
                Return Me.vknField
            End Get
            Set
                Me.vknField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Record type holding three strings; its timestamps are text, so no parsing or ordering of
    ''' etiketOlusturulmaZamani against silinmeZamani happens here. When an element is absent on
    ''' read, the matching property stays Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Public Class eFaturaKayitliKullaniciHistory
        
        Private etiketField As String
        
        Private etiketOlusturulmaZamaniField As String
        
        Private silinmeZamaniField As String
        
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
        Public Property etiketOlusturulmaZamani() As String
            Get
                Return Me.etiketOlusturulmaZamaniField
            End Get
            Set
                Me.etiketOlusturulmaZamaniField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property silinmeZamani() As String
            Get
                Return Me.silinmeZamaniField
            End Get
            Set
                Me.silinmeZamaniField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response type that inherits serviceReturnType, so an instance can be used wherever that base
    ''' type is expected; its own three members are plain strings that this class stores without
    ''' interpreting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Public Class belgeGonderResp
        Inherits serviceReturnType
        
        Private belgeOidField As String
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' A string, not an enumeration, so any status text the service returns is stored as is;
        ''' callers compare it themselves.
        ''' </summary>
        Private responseStatusField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeOid() As String
            Get
                Return Me.belgeOidField
            End Get
            Set
                Me.belgeOidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property responseStatus() As String
            Get
                Return Me.responseStatusField
            End Get
            Set
                Me.responseStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Record type inheriting serviceReturnType, with four strings and one Boolean, kamuKurulusu.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Public Class eIrsaliyeKullanici
        Inherits serviceReturnType
        
        Private etiketField As String
        
        ''' <summary>
        ''' Unlike belgelerAlindiMi, this Boolean has no Specified companion, so it is always
        ''' written, and a missing element on read leaves it at False; an absent element and an
        ''' explicit false cannot be told apart.
        ''' </summary>
        Private kamuKurulusuField As Boolean
        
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
        
        ''' <summary>
        ''' Serialized as an XML boolean, which XmlSerializer writes as true or false.
        ''' </summary>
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
    ''' Record type for one listed outgoing document, inheriting serviceReturnType. XmlInclude
    ''' registers the derived gidenBelgeleriListelePortalDatav2 with the serializer: a v2 instance
    ''' placed where this base type is expected is written with an xsi:type naming the derived type,
    ''' and on read that xsi:type makes the serializer build a v2 object. Without the attribute,
    ''' serializing a v2 instance through a base-typed member throws InvalidOperationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeleriListelePortalDatav2))>  _
    Public Class gidenBelgeleriListelePortalData
        Inherits serviceReturnType
        
        Private alanEtiketField As String
        
        Private alanSubeKoduField As String
        
        Private alanVergiTcKimlikNoField As String
        
        Private belgeNoField As String
        
        Private belgeTarihiField As String
        
        Private belgeTipiField As String
        
        Private belgeTuruField As String
        
        Private erpKoduField As String
        
        ''' <summary>
        ''' A single string per record here, while the parameter classes carry their ettn values as
        ''' String arrays.
        ''' </summary>
        Private ettnField As String
        
        Private gonderenEtiketField As String
        
        Private gonderenSubeKoduField As String
        
        Private gonderimZamaniField As String
        
        Private islemYapanVknField As String
        
        Private kaynakField As String
        
        Private kullaniciKoduField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property alanEtiket() As String
            Get
                Return Me.alanEtiketField
            End Get
            Set
                Me.alanEtiketField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property alanSubeKodu() As String
            Get
                Return Me.alanSubeKoduField
            End Get
            Set
                Me.alanSubeKoduField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property alanVergiTcKimlikNo() As String
            Get
                Return Me.alanVergiTcKimlikNoField
            End Get
            Set
                Me.alanVergiTcKimlikNoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeNo() As String
            Get
                Return Me.belgeNoField
            End Get
            Set
                Me.belgeNoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeTarihi() As String
            Get
                Return Me.belgeTarihiField
            End Get
            Set
                Me.belgeTarihiField = value
            End Set
        End Property
        
        ''' <summary>
        ''' belgeTipi and belgeTuru are separate elements with separate fields; setting one never
        ''' fills the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeTipi() As String
            Get
                Return Me.belgeTipiField
            End Get
            Set
                Me.belgeTipiField = value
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
        Public Property erpKodu() As String
            Get
                Return Me.erpKoduField
            End Get
            Set
                Me.erpKoduField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ettn() As String
            Get
                Return Me.ettnField
            End Get
            Set
                Me.ettnField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gonderenEtiket() As String
            Get
                Return Me.gonderenEtiketField
            End Get
            Set
                Me.gonderenEtiketField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gonderenSubeKodu() As String
            Get
                Return Me.gonderenSubeKoduField
            End Get
            Set
                Me.gonderenSubeKoduField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Timestamp kept as text, so its format is whatever the service sent and is not parsed
        ''' here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gonderimZamani() As String
            Get
                Return Me.gonderimZamaniField
            End Get
            Set
                Me.gonderimZamaniField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islemYapanVkn() As String
            Get
                Return Me.islemYapanVknField
            End Get
            Set
                Me.islemYapanVknField = value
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
        Public Property kullaniciKodu() As String
            Get
                Return Me.kullaniciKoduField
            End Get
            Set
                Me.kullaniciKoduField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Derived record that keeps all fifteen base properties and adds yanitEttn. XmlSerializer
    ''' writes the inherited members before the derived one, so the new element follows
    ''' kullaniciKodu.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Public Class gidenBelgeleriListelePortalDatav2
        Inherits gidenBelgeleriListelePortalData
        
        ''' <summary>
        ''' Stored by plain assignment like the base fields; when left Nothing, the element is
        ''' omitted and the serialized elements are the base set alone, marked with the derived
        ''' xsi:type.
        ''' </summary>
        Private yanitEttnField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yanitEttn() As String
            Get
                Return Me.yanitEttnField
            End Get
            Set
                Me.yanitEttnField = value
            End Set
        End Property
    End Class
    
End Namespace
