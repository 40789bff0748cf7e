' Declares the data classes that XmlSerializer maps to and from the connector web service's XML,
' plus the argument classes passed to completion handlers of its asynchronous calls. Two
' inheritance chains, gidenBelgeDurum through gidenBelgeDurumv6 and belge through belgev6, both
' start from serviceReturnType and add a few elements at each level, and each class lists every
' class below it with XmlInclude so that an element declared as the base type can be read back as
' the derived class its xsi:type names. eFaturaKullaniciExtended is a further payload class, and
' belgev2Entry and gelenBelgeleriAlExt2Entry are key/value pair shapes. Each CompletedEventArgs
' class keeps the raw results array of an asynchronous call, and its Result property rethrows any
' stored error or cancellation before casting the first element to the call's return type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace tr.com.efinans.connector
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv2)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv3)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv4)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv5)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv6)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class gidenBelgeDurum
        Inherits serviceReturnType
        
        ''' <summary>
        ''' Backing field for aciklama. String fields in these classes start as Nothing, and
        ''' XmlSerializer writes no element for a Nothing string, so an unset value and an absent
        ''' element round-trip the same way.
        ''' </summary>
        Private aciklamaField As String
        
        ''' <summary>
        ''' Kept as String, so the serializer copies the element text verbatim and checks no format;
        ''' any conversion to a date type, and its failure handling, lie with the caller.
        ''' </summary>
        Private alimTarihiField As String
        
        Private belgeNoField As String
        
        ''' <summary>
        ''' Nothing in this declaration pairs this Integer with a Specified flag, so the serializer
        ''' writes it even when it is 0, and a reply that omits the element leaves it at 0; callers
        ''' cannot tell a sent 0 from a missing value.
        ''' </summary>
        Private durumField As Integer
        
        Private ettnField As String
        
        Private gonderimCevabiDetayiField As String
        
        ''' <summary>
        ''' Same rule as durumField: a missing element reads back as 0.
        ''' </summary>
        Private gonderimCevabiKoduField As Integer
        
        Private gonderimDurumuField As Integer
        
        Private gonderimTarihiField As String
        
        Private olusturulmaTarihiField As String
        
        Private yanitDetayiField As String
        
        ''' <summary>
        ''' Also reads back as 0 both when the reply carries 0 and when it carries no element at
        ''' all.
        ''' </summary>
        Private yanitDurumuField As Integer
        
        Private yanitTarihiField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property aciklama() As String
            Get
                ' Returns the stored value with no trimming or null check, so callers must handle
                ' Nothing for any element the reply left out.
                Return Me.aciklamaField
            End Get
            Set
                ' The serializer calls this setter once per matching element while reading;
                ' nothing here validates length or content, so whatever text the service sent is
                ' kept.
                Me.aciklamaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property alimTarihi() As String
            Get
                Return Me.alimTarihiField
            End Get
            Set
                Me.alimTarihiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeNo() As String
            Get
                Return Me.belgeNoField
            End Get
            Set
                Me.belgeNoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property durum() As Integer
            Get
                Return Me.durumField
            End Get
            Set
                Me.durumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ettn() As String
            Get
                ' belge declares its own ettn property; the two classes both derive from
                ' serviceReturnType but not from each other, so code holding a serviceReturnType
                ' must cast to the right chain before reading ettn.
                Return Me.ettnField
            End Get
            Set
                Me.ettnField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gonderimCevabiDetayi() As String
            Get
                Return Me.gonderimCevabiDetayiField
            End Get
            Set
                Me.gonderimCevabiDetayiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gonderimCevabiKodu() As Integer
            Get
                ' As with durum, an absent element and an explicit 0 both produce 0 here.
                Return Me.gonderimCevabiKoduField
            End Get
            Set
                Me.gonderimCevabiKoduField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gonderimDurumu() As Integer
            Get
                Return Me.gonderimDurumuField
            End Get
            Set
                Me.gonderimDurumuField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gonderimTarihi() As String
            Get
                ' Returns the raw text of the element; no time zone or culture handling is
                ' applied.
                Return Me.gonderimTarihiField
            End Get
            Set
                Me.gonderimTarihiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property olusturulmaTarihi() As String
            Get
                Return Me.olusturulmaTarihiField
            End Get
            Set
                Me.olusturulmaTarihiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yanitDetayi() As String
            Get
                Return Me.yanitDetayiField
            End Get
            Set
                Me.yanitDetayiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yanitDurumu() As Integer
            Get
                Return Me.yanitDurumuField
            End Get
            Set
                Me.yanitDurumuField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yanitTarihi() As String
            Get
                Return Me.yanitTarihiField
            End Get
            Set
                Me.yanitTarihiField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv3)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv4)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv5)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv6)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class gidenBelgeDurumv2
        Inherits gidenBelgeDurum
        
        ''' <summary>
        ''' This Boolean has no Specified companion, so it is always written as true or false, and
        ''' an absent element on read leaves False; absent and false look the same to callers.
        ''' </summary>
        Private ulastiMiField As Boolean
        
        ''' <summary>
        ''' Same rule as ulastiMiField: defaults to False when the reply omits the element.
        ''' </summary>
        Private yenidenGonderilebilirMiField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ulastiMi() As Boolean
            Get
                ' A gidenBelgeDurumv2 returns the base class's 13 elements plus this one and
                ' yenidenGonderilebilirMi.
                Return Me.ulastiMiField
            End Get
            Set
                Me.ulastiMiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yenidenGonderilebilirMi() As Boolean
            Get
                Return Me.yenidenGonderilebilirMiField
            End Get
            Set
                Me.yenidenGonderilebilirMiField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv4)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv5)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv6)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class gidenBelgeDurumv3
        Inherits gidenBelgeDurumv2
        
        ''' <summary>
        ''' The only member v3 adds; a v3 instance carries 16 elements from this chain: 13 from
        ''' gidenBelgeDurum, 2 from v2 and this one.
        ''' </summary>
        Private yerelBelgeOidField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yerelBelgeOid() As String
            Get
                ' When writing, XmlSerializer emits base-class elements first and then each
                ' derived level's, so this element follows those of gidenBelgeDurumv2.
                Return Me.yerelBelgeOidField
            End Get
            Set
                Me.yerelBelgeOidField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv5)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv6)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class gidenBelgeDurumv4
        Inherits gidenBelgeDurumv3
        
        ''' <summary>
        ''' The three gtb fields are plain strings; the serializer applies no date or number check
        ''' to any of them.
        ''' </summary>
        Private gtbFiiliIhracatTarihiField As String
        
        Private gtbGcbTescilNoField As String
        
        Private gtbRefNoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gtbFiiliIhracatTarihi() As String
            Get
                ' Returns Nothing when the reply had no such element, which is expected for
                ' instances deserialized as a lower version.
                Return Me.gtbFiiliIhracatTarihiField
            End Get
            Set
                Me.gtbFiiliIhracatTarihiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gtbGcbTescilNo() As String
            Get
                Return Me.gtbGcbTescilNoField
            End Get
            Set
                Me.gtbGcbTescilNoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gtbRefNo() As String
            Get
                Return Me.gtbRefNoField
            End Get
            Set
                Me.gtbRefNoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gidenBelgeDurumv6)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class gidenBelgeDurumv5
        Inherits gidenBelgeDurumv4
        
        ''' <summary>
        ''' Two string members added at v5, which brings the chain to 21 elements: 13 + 2 + 1 + 3 +
        ''' 2.
        ''' </summary>
        Private yanitEttnField As String
        
        ''' <summary>
        ''' Independent of yanitEttnField; the serializer does not relate the two values in any way.
        ''' </summary>
        Private yanitVerilenBelgeEttnField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yanitEttn() As String
            Get
                Return Me.yanitEttnField
            End Get
            Set
                Me.yanitEttnField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yanitVerilenBelgeEttn() As String
            Get
                Return Me.yanitVerilenBelgeEttnField
            End Get
            Set
                Me.yanitVerilenBelgeEttnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class gidenBelgeDurumv6
        Inherits gidenBelgeDurumv5
        
        ''' <summary>
        ''' Added by the last class of the chain; with it a gidenBelgeDurumv6 carries 22 elements,
        ''' and since no XmlInclude names a further class, v6 is the deepest type the serializer can
        ''' produce here.
        ''' </summary>
        Private kepDurumField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kepDurum() As String
            Get
                ' Kept as String rather than Integer, so unlike durum, an absent element reads as
                ' Nothing, not 0.
                Return Me.kepDurumField
            End Get
            Set
                Me.kepDurumField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class eFaturaKullaniciExtended
        Inherits serviceReturnType
        
        ''' <summary>
        ''' Backing fields for a payload that also derives from serviceReturnType but sits outside
        ''' both versioned chains.
        ''' </summary>
        Private etiketField As String
        
        Private etiketOlusturulmaZamaniField As String
        
        ''' <summary>
        ''' Paired with hesapTipiFieldSpecified. The serializer writes the hesapTipi element only
        ''' when the flag is True and sets the flag to True when it reads the element, which lets
        ''' callers tell a missing value from 0.
        ''' </summary>
        Private hesapTipiField As Integer
        
        ''' <summary>
        ''' Not serialized itself; it only controls whether hesapTipi is written and records whether
        ''' it was read.
        ''' </summary>
        Private hesapTipiFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean paired with kamuKurulusuFieldSpecified, so a missing element stays
        ''' distinguishable from False.
        ''' </summary>
        Private kamuKurulusuField As Boolean
        
        Private kamuKurulusuFieldSpecified As Boolean
        
        Private kayitZamaniField As String
        
        ''' <summary>
        ''' Same pattern as hesapTipiField: the value counts only when tipFieldSpecified is True.
        ''' </summary>
        Private tipField As Integer
        
        Private tipFieldSpecified As Boolean
        
        Private unvanField As String
        
        Private vergiTcKimlikNoField As String
        
        ''' <summary>
        ''' A flat array mapped with XmlElement, so each item is its own element named
        ''' eFaturaKayitliKullaniciHistoryList with no wrapper around them; IsNullable lets a
        ''' Nothing item be written as an element marked nil instead of being dropped.
        ''' </summary>
        Private eFaturaKayitliKullaniciHistoryListField() As eFaturaKayitliKullaniciHistory
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property etiket() As String
            Get
                Return Me.etiketField
            End Get
            Set
                Me.etiketField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property etiketOlusturulmaZamani() As String
            Get
                Return Me.etiketOlusturulmaZamaniField
            End Get
            Set
                Me.etiketOlusturulmaZamaniField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property hesapTipi() As Integer
            Get
                ' Read hesapTipiSpecified first: when it is False this returns 0 because nothing
                ' was received, not because the service sent 0.
                Return Me.hesapTipiField
            End Get
            Set
                ' Setting the value does not raise the Specified flag. For example, assigning 3
                ' while hesapTipiSpecified stays False writes no element, and the 3 never reaches
                ' the XML.
                Me.hesapTipiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hesapTipiSpecified() As Boolean
            Get
                ' Marked XmlIgnore so the flag never appears as an element of its own.
                Return Me.hesapTipiFieldSpecified
            End Get
            Set
                ' Set this to True together with hesapTipi whenever the value must be sent.
                Me.hesapTipiFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kamuKurulusu() As Boolean
            Get
                ' Meaningful only when kamuKurulusuSpecified is True; otherwise False here means
                ' the element was absent.
                Return Me.kamuKurulusuField
            End Get
            Set
                ' As with hesapTipi, also set kamuKurulusuSpecified to True, or the value is left
                ' out.
                Me.kamuKurulusuField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property kamuKurulusuSpecified() As Boolean
            Get
                Return Me.kamuKurulusuFieldSpecified
            End Get
            Set
                ' Setting True while kamuKurulusu is still False writes an explicit false element.
                Me.kamuKurulusuFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kayitZamani() As String
            Get
                Return Me.kayitZamaniField
            End Get
            Set
                Me.kayitZamaniField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tip() As Integer
            Get
                ' Returns 0 when tipSpecified is False.
                Return Me.tipField
            End Get
            Set
                ' Needs tipSpecified set to True as well for the value to be serialized.
                Me.tipField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipSpecified() As Boolean
            Get
                Return Me.tipFieldSpecified
            End Get
            Set
                ' Marked XmlIgnore like the other Specified flags.
                Me.tipFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property unvan() As String
            Get
                Return Me.unvanField
            End Get
            Set
                Me.unvanField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property vergiTcKimlikNo() As String
            Get
                Return Me.vergiTcKimlikNoField
            End Get
            Set
                Me.vergiTcKimlikNoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("eFaturaKayitliKullaniciHistoryList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property eFaturaKayitliKullaniciHistoryList() As eFaturaKayitliKullaniciHistory()
            Get
                ' Can be Nothing when the reply carried no such elements; check before iterating.
                Return Me.eFaturaKayitliKullaniciHistoryListField
            End Get
            Set
                ' The array is stored as given, so later edits to its items by the caller show up
                ' in this object.
                Me.eFaturaKayitliKullaniciHistoryListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev2)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev3)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev4)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev5)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev6)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class belge
        Inherits serviceReturnType
        
        ''' <summary>
        ''' Backing fields of the root of the belge chain: eight string elements that every derived
        ''' version also carries.
        ''' </summary>
        Private belgeNoField As String
        
        Private belgeSiraNoField As String
        
        Private belgeTarihiField As String
        
        Private belgeTuruField As String
        
        ''' <summary>
        ''' Text form of the document data; belgev2 adds byte array members that the serializer
        ''' writes as base64.
        ''' </summary>
        Private belgeVerisiField As String
        
        Private ettnField As String
        
        Private gonderenEtiketField As String
        
        Private gonderenVknTcknField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeNo() As String
            Get
                ' Separate from gidenBelgeDurum.belgeNo; the two classes are unrelated apart from
                ' the shared serviceReturnType base.
                Return Me.belgeNoField
            End Get
            Set
                Me.belgeNoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeSiraNo() As String
            Get
                Return Me.belgeSiraNoField
            End Get
            Set
                Me.belgeSiraNoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeTarihi() As String
            Get
                Return Me.belgeTarihiField
            End Get
            Set
                Me.belgeTarihiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeTuru() As String
            Get
                Return Me.belgeTuruField
            End Get
            Set
                Me.belgeTuruField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeVerisi() As String
            Get
                ' Returned exactly as received; no decoding is applied to this text.
                Return Me.belgeVerisiField
            End Get
            Set
                Me.belgeVerisiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ettn() As String
            Get
                Return Me.ettnField
            End Get
            Set
                Me.ettnField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gonderenEtiket() As String
            Get
                Return Me.gonderenEtiketField
            End Get
            Set
                Me.gonderenEtiketField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gonderenVknTckn() As String
            Get
                Return Me.gonderenVknTcknField
            End Get
            Set
                Me.gonderenVknTcknField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev3)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev4)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev5)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev6)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class belgev2
        Inherits belge
        
        ''' <summary>
        ''' belgev2 adds ten members, giving 18 in total together with the eight from belge.
        ''' </summary>
        Private alanEtiketField As String
        
        Private aliciUnvanField As String
        
        Private belgeVersiyonField As String
        
        ''' <summary>
        ''' Mapped as base64Binary, so the serializer base64-encodes the bytes on write and decodes
        ''' them on read; callers work only with raw bytes.
        ''' </summary>
        Private belgeXmlZippedField() As Byte
        
        ''' <summary>
        ''' Mapped as an XmlArray: one ekBilgiler wrapper element holding one entry element per
        ''' item; IsNullable false on the items means a Nothing item is not written as a nil entry.
        ''' </summary>
        Private ekBilgilerField() As belgev2Entry
        
        Private saticiUnvanField As String
        
        Private subeKoduField As String
        
        Private zarfIdField As String
        
        ''' <summary>
        ''' Also base64Binary, unlike zarfXmlField, which holds its content as a string.
        ''' </summary>
        Private zarfVerisiField() As Byte
        
        Private zarfXmlField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property alanEtiket() As String
            Get
                Return Me.alanEtiketField
            End Get
            Set
                Me.alanEtiketField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property aliciUnvan() As String
            Get
                Return Me.aliciUnvanField
            End Get
            Set
                Me.aliciUnvanField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeVersiyon() As String
            Get
                Return Me.belgeVersiyonField
            End Get
            Set
                Me.belgeVersiyonField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary")>  _
        Public Property belgeXmlZipped() As Byte()
            Get
                ' Returns the stored array itself, so changing its bytes changes this object and
                ' what the next serialization writes.
                Return Me.belgeXmlZippedField
            End Get
            Set
                ' Keeps the reference as given; the bytes are encoded to base64 only when the
                ' object is serialized.
                Me.belgeXmlZippedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("entry", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property ekBilgiler() As belgev2Entry()
            Get
                ' Each item is a belgev2Entry key/value pair; nothing checks for duplicate keys,
                ' so a plain array keeps duplicates and the order received.
                Return Me.ekBilgilerField
            End Get
            Set
                ' Assigning Nothing leaves the wrapper element out when writing.
                Me.ekBilgilerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property saticiUnvan() As String
            Get
                Return Me.saticiUnvanField
            End Get
            Set
                Me.saticiUnvanField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property subeKodu() As String
            Get
                Return Me.subeKoduField
            End Get
            Set
                Me.subeKoduField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property zarfId() As String
            Get
                Return Me.zarfIdField
            End Get
            Set
                Me.zarfIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary")>  _
        Public Property zarfVerisi() As Byte()
            Get
                ' Decoded from base64 by the serializer; Nothing when the element was absent.
                Return Me.zarfVerisiField
            End Get
            Set
                Me.zarfVerisiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property zarfXml() As String
            Get
                Return Me.zarfXmlField
            End Get
            Set
                Me.zarfXmlField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class belgev2Entry
        
        ''' <summary>
        ''' Key half of an anonymous-type pair: the type has no named schema type of its own and
        ''' appears only inside ekBilgiler entries.
        ''' </summary>
        Private keyField As String
        
        Private valueField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property key() As String
            Get
                ' No normalisation of case or whitespace, so lookups by key must match the
                ' received text exactly.
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this Set block the name value refers to the implicit setter parameter,
                ' which shadows the property of the same name, so this stores the incoming string
                ' rather than calling the property again.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev4)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev5)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev6)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class belgev3
        Inherits belgev2
        
        ''' <summary>
        ''' Kept as text, so decimal separators and other number formats are passed through
        ''' untouched and any numeric parsing falls to the caller.
        ''' </summary>
        Private odenecekTutarField As String
        
        ''' <summary>
        ''' Plain string; the serializer does not check it against any fixed list.
        ''' </summary>
        Private odenecekTutarDovizCinsiField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property odenecekTutar() As String
            Get
                ' belgev3 brings the belge chain to 20 members: 18 from belgev2 plus these two.
                Return Me.odenecekTutarField
            End Get
            Set
                Me.odenecekTutarField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property odenecekTutarDovizCinsi() As String
            Get
                Return Me.odenecekTutarDovizCinsiField
            End Get
            Set
                Me.odenecekTutarDovizCinsiField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev5)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev6)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class belgev4
        Inherits belgev3
        
        ''' <summary>
        ''' Typed as String rather than Boolean, so the serializer keeps whatever text arrives;
        ''' callers must compare it themselves.
        ''' </summary>
        Private arsivlenmisField As String
        
        ''' <summary>
        ''' Returned as the raw string from the reply; nothing here computes it or compares it
        ''' against belgeXmlZipped.
        ''' </summary>
        Private belgeHashField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arsivlenmis() As String
            Get
                Return Me.arsivlenmisField
            End Get
            Set
                Me.arsivlenmisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeHash() As String
            Get
                Return Me.belgeHashField
            End Get
            Set
                Me.belgeHashField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgev6)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class belgev5
        Inherits belgev4
        
        ''' <summary>
        ''' With this field belgev5 carries 23 members.
        ''' </summary>
        Private faturaGelisTarihiField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property faturaGelisTarihi() As String
            Get
                Return Me.faturaGelisTarihiField
            End Get
            Set
                Me.faturaGelisTarihiField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class belgev6
        Inherits belgev5
        
        ''' <summary>
        ''' Last level of the belge chain (24 members); since no XmlInclude names a further class,
        ''' belgev6 is the deepest type the serializer can produce here.
        ''' </summary>
        Private profileIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property profileId() As String
            Get
                Return Me.profileIdField
            End Get
            Set
                Me.profileIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class gelenBelgeleriAlExt2Entry
        
        ''' <summary>
        ''' Same key/value shape as belgev2Entry but a separate class, so arrays of one cannot be
        ''' assigned to members typed as the other.
        ''' </summary>
        Private keyField As String
        
        Private valueField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' As in belgev2Entry, value here is the setter parameter, not the property.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class gelenBelgeDurumSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of the asynchronous call; index 0 holds the return value that Result casts.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can create these arguments; the results array
        ''' is taken as given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, the cancellation flag and the caller's state object,
            ' which RaiseExceptionIfNecessary and UserState later read.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As serviceReturnType
            Get
                ' Must run before the cast: it throws when the call failed or was cancelled, so a
                ' failed call surfaces its error here rather than returning a missing result.
                Me.RaiseExceptionIfNecessary
                ' The cast passes derived objects through; a belgev6 in results(0) comes back
                ' typed as serviceReturnType and can be cast down again, a Nothing element yields
                ' Nothing, and an element of any other type throws InvalidCastException.
                Return CType(Me.results(0),serviceReturnType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class gelenBelgeleriListeleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the other completion arguments; only the type that Result casts to
        ''' differs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As serviceReturnType()
            Get
                ' Throws for an error or cancellation recorded by the base class before any result
                ' is read.
                Me.RaiseExceptionIfNecessary
                ' Casts to an array of serviceReturnType; its items may be instances of derived
                ' classes such as belge, so callers check each item's runtime type.
                Return CType(Me.results(0),serviceReturnType())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class yereleAktarilacakBelgeleriAlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As serviceReturnType()
            Get
                ' Rethrows a stored failure first, so reading Result inside a completion handler
                ' can throw.
                Me.RaiseExceptionIfNecessary
                ' Returns the array element held at index 0 of results; a Nothing there returns
                ' Nothing.
                Return CType(Me.results(0),serviceReturnType())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class gidenBelgeleriIndirCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array for Result; the first element is expected to be a byte array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Throws for failure or cancellation before the cast is attempted.
                Me.RaiseExceptionIfNecessary
                ' Returns the byte array from results(0) as is; any decoding or unpacking is left
                ' to the caller.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class efaturaKullaniciBilgisiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As eFaturaKullanici()
            Get
                ' Same check as the other Result properties: a failed or cancelled call throws
                ' here.
                Me.RaiseExceptionIfNecessary
                ' Casts results(0) to an array of eFaturaKullanici; a value of another type throws
                ' InvalidCastException.
                Return CType(Me.results(0),eFaturaKullanici())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class gelenBelgeleriAlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As serviceReturnType()
            Get
                ' Raises the error or cancellation recorded for the call before reading results.
                Me.RaiseExceptionIfNecessary
                ' Like gelenBelgeleriListeleCompletedEventArgs, returns the array typed by the
                ' shared base class, so callers cast each item to the concrete class they need.
                Return CType(Me.results(0),serviceReturnType())
            End Get
        End Property
    End Class
End Namespace
