' Declares the message classes that XmlSerializer reads from and writes to XML in one service
' namespace. Each class keeps one private backing field per member behind a plain property, so the
' serializer fills the fields on read and copies them out on write. Every class derives from
' serviceReturnType, so a serialized instance writes the inherited elements first and then the
' ones declared here. The gelenBelgeDurum classes form a five-level chain in which each level adds
' members and lists its descendants with XmlInclude, so a response tagged with a derived xsi:type
' becomes that subclass. No accessor validates, converts or computes anything, so whatever the XML
' held, including missing elements, reaches the fields unchanged.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace tr.com.efinans.connector
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class kontorAzaltResp
        Inherits serviceReturnType
        
        ''' <summary>
        ''' kontorAzaltResp adds eight members to serviceReturnType. This Integer has no matching
        ''' Specified flag, so XmlSerializer always writes it. When the element is absent on read
        ''' the field keeps its default of 0, so callers cannot tell a missing value from an
        ''' explicit 0.
        ''' </summary>
        Private kanalTipiField As Integer
        
        ''' <summary>
        ''' Starts as False. Nothing records whether the element was present, so "absent" and
        ''' "false" look the same. XmlSerializer reads xs:boolean text, which accepts true, false, 1
        ''' or 0; any other text makes deserialization throw an InvalidOperationException.
        ''' </summary>
        Private kontorAzaldiField As Boolean
        
        ''' <summary>
        ''' Stays Nothing until assigned. On write, XmlSerializer omits the element when the value
        ''' is Nothing, because no IsNullable setting asks for xsi:nil. On read, a missing element
        ''' leaves Nothing, while an empty element gives an empty string.
        ''' </summary>
        Private kontorTipiField As String
        
        ''' <summary>
        ''' Holds only the number; miktarFieldSpecified decides whether it reaches the XML at all.
        ''' The XML text is parsed with invariant rules, so a point is the decimal separator
        ''' whatever the thread culture is.
        ''' </summary>
        Private miktarField As Decimal
        
        ''' <summary>
        ''' Presence flag for miktar. On read, XmlSerializer sets it True only when a miktar element
        ''' appears. On write, miktar = 12.5 with this flag False produces no miktar element, so
        ''' code that fills this object must set both. The Serializable attribute covers this
        ''' private field too, so formatters that copy fields keep it alongside miktarField.
        ''' </summary>
        Private miktarFieldSpecified As Boolean
        
        ''' <summary>
        ''' Parsed as xs:int. A value outside the Int32 range, such as 3000000000, makes the whole
        ''' deserialization throw rather than wrap or truncate. An absent element leaves 0.
        ''' </summary>
        Private odemeTipiField As Integer
        
        ''' <summary>
        ''' Same Int32 rules as odemeTipi: no presence flag, a missing element reads as 0, and
        ''' out-of-range text aborts deserialization of the whole object.
        ''' </summary>
        Private paketTipiField As Integer
        
        ''' <summary>
        ''' Kept as text exactly as received, so leading zeros and surrounding characters survive.
        ''' No length or character check happens here.
        ''' </summary>
        Private vknField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kanalTipi() As Integer
            Get
                ' The getter returns the stored field directly. Reading it on a freshly
                ' constructed instance gives 0. DebuggerStepThrough on the class makes the
                ' debugger step over this accessor and every other one in the class.
                Return Me.kanalTipiField
            End Get
            Set
                ' The setter stores the value as is. No property setter in this file checks
                ' ranges, raises change events or touches another field.
                Me.kanalTipiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kontorAzaldi() As Boolean
            Get
                Return Me.kontorAzaldiField
            End Get
            Set
                Me.kontorAzaldiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kontorTipi() As String
            Get
                Return Me.kontorTipiField
            End Get
            Set
                Me.kontorTipiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property miktar() As Decimal
            Get
                ' Returns the stored Decimal even when miktarSpecified is False, so a caller
                ' reading miktar without checking the flag may see a default 0 that never came
                ' from the XML.
                Return Me.miktarField
            End Get
            Set
                ' Assigning here does not set miktarSpecified. A request built by setting only
                ' this property is written without the miktar element.
                Me.miktarField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property miktarSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself from being written as an element. XmlSerializer
                ' still finds it through the naming convention, in which a public Boolean named
                ' member plus Specified controls that member.
                Return Me.miktarFieldSpecified
            End Get
            Set
                ' Setting False after a read suppresses miktar on the next write, even though
                ' miktarField keeps its value.
                Me.miktarFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property odemeTipi() As Integer
            Get
                ' Returns 0 when the XML carried no odemeTipi element, since the field has no
                ' presence flag of its own.
                Return Me.odemeTipiField
            End Get
            Set
                Me.odemeTipiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paketTipi() As Integer
            Get
                ' Plain read of the Int32 backing field, with the same missing-means-0 behavior as
                ' the other integer members.
                Return Me.paketTipiField
            End Get
            Set
                Me.paketTipiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property vkn() As String
            Get
                ' May return Nothing when the element was missing, so callers must check before
                ' calling string methods on it.
                Return Me.vknField
            End Get
            Set
                Me.vknField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gelenBelgeDurumv2)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gelenBelgeDurumv3)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gelenBelgeDurumv4)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gelenBelgeDurumv5))>  _
    Partial Public Class gelenBelgeDurum
        Inherits serviceReturnType
        
        ''' <summary>
        ''' Base of the gelenBelgeDurum chain. Its XmlInclude list names v2 through v5, so a member
        ''' declared with this type can hold any of them, and the serializer picks the concrete
        ''' class from xsi:type. A new level needs an XmlInclude here and on every intermediate
        ''' class; otherwise an xsi:type naming it is not recognized and deserialization throws.
        ''' </summary>
        Private alimTarihiField As String
        
        ''' <summary>
        ''' Free text. No format or uniqueness is enforced by this class.
        ''' </summary>
        Private belgeNoField As String
        
        ''' <summary>
        ''' Held as plain text with no parsing into a structured identifier. Two values that differ
        ''' only in letter case or braces count as different strings.
        ''' </summary>
        Private ettnField As String
        
        ''' <summary>
        ''' Stays Nothing when the response omits it; an empty element gives an empty string
        ''' instead.
        ''' </summary>
        Private yanitDetayiField As String
        
        ''' <summary>
        ''' A raw Integer code with no enumeration in this file. Callers compare numbers directly,
        ''' and a missing element reads as 0, which is indistinguishable from a real 0 code.
        ''' </summary>
        Private yanitDurumuField As Integer
        
        ''' <summary>
        ''' Text companion to yanitGonderimCevabiKodu. The two are independent fields, and nothing
        ''' here keeps them consistent.
        ''' </summary>
        Private yanitGonderimCevabiDetayiField As String
        
        ''' <summary>
        ''' Int32 code that defaults to 0 when absent. Text outside the Int32 range makes the whole
        ''' object fail to deserialize.
        ''' </summary>
        Private yanitGonderimCevabiKoduField As Integer
        
        ''' <summary>
        ''' Another independent Int32 code. No field in this class ties it to yanitDurumu or to the
        ''' other codes.
        ''' </summary>
        Private yanitGonderimDurumuField As Integer
        
        ''' <summary>
        ''' Kept as unparsed text, so any conversion to a structured value and its format rules
        ''' belong to the calling code.
        ''' </summary>
        Private yanitGonderimTarihiField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property alimTarihi() As String
            Get
                ' Returns the raw string, which may be Nothing. No conversion or default is
                ' applied on read.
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
                ' Returns 0 for a response that omitted the element, because the field carries no
                ' presence flag.
                Return Me.yanitDurumuField
            End Get
            Set
                ' Writing any Integer is accepted here; only the XML parser on the read side
                ' enforces the Int32 range.
                Me.yanitDurumuField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yanitGonderimCevabiDetayi() As String
            Get
                Return Me.yanitGonderimCevabiDetayiField
            End Get
            Set
                Me.yanitGonderimCevabiDetayiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yanitGonderimCevabiKodu() As Integer
            Get
                ' Plain read of the code field. Paired text lives in yanitGonderimCevabiDetayi and
                ' is not consulted here.
                Return Me.yanitGonderimCevabiKoduField
            End Get
            Set
                Me.yanitGonderimCevabiKoduField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yanitGonderimDurumu() As Integer
            Get
                ' Returns whatever Int32 was deserialized, or 0 when nothing was.
                Return Me.yanitGonderimDurumuField
            End Get
            Set
                Me.yanitGonderimDurumuField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yanitGonderimTarihi() As String
            Get
                Return Me.yanitGonderimTarihiField
            End Get
            Set
                Me.yanitGonderimTarihiField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gelenBelgeDurumv3)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gelenBelgeDurumv4)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gelenBelgeDurumv5))>  _
    Partial Public Class gelenBelgeDurumv2
        Inherits gelenBelgeDurum
        
        ''' <summary>
        ''' Read as xs:long, so the full 64-bit range is accepted, and 0 remains when the element is
        ''' missing. Because v2 derives from gelenBelgeDurum, its XML lists the nine inherited
        ''' elements before siraNo and yereleAktarimDurumu.
        ''' </summary>
        Private siraNoField As Long
        
        ''' <summary>
        ''' Int32 with no presence flag. Older responses typed as the base class never fill it,
        ''' because a base instance has no such field.
        ''' </summary>
        Private yereleAktarimDurumuField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property siraNo() As Long
            Get
                ' Only reachable on v2 or deeper instances. Code holding a gelenBelgeDurum
                ' reference must test TypeOf x Is gelenBelgeDurumv2 before casting to read this.
                Return Me.siraNoField
            End Get
            Set
                ' Stores any Long without checks. On write it is always emitted, even when 0.
                Me.siraNoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yereleAktarimDurumu() As Integer
            Get
                ' Returns 0 both when the element was absent and when it carried 0.
                Return Me.yereleAktarimDurumuField
            End Get
            Set
                Me.yereleAktarimDurumuField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gelenBelgeDurumv4)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gelenBelgeDurumv5))>  _
    Partial Public Class gelenBelgeDurumv3
        Inherits gelenBelgeDurumv2
        
        ''' <summary>
        ''' Exists only from v3 down. Its XmlInclude list names v4 and v5, so a property typed as v3
        ''' can still receive those deeper levels through xsi:type.
        ''' </summary>
        Private kepDurumField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kepDurum() As String
            Get
                ' Nothing when the response omitted the element or when it was never set.
                Return Me.kepDurumField
            End Get
            Set
                Me.kepDurumField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(gelenBelgeDurumv5))>  _
    Partial Public Class gelenBelgeDurumv4
        Inherits gelenBelgeDurumv3
        
        ''' <summary>
        ''' Added at level four. A v4 instance writes the nine base elements, then siraNo and
        ''' yereleAktarimDurumu, then kepDurum, then this element, in that order.
        ''' </summary>
        Private gibIptalDurumField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gibIptalDurum() As String
            Get
                ' Plain string read, with the same Nothing-versus-empty distinction as the other
                ' string members.
                Return Me.gibIptalDurumField
            End Get
            Set
                Me.gibIptalDurumField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class gelenBelgeDurumv5
        Inherits gelenBelgeDurumv4
        
        ''' <summary>
        ''' v5 is the leaf of the chain and carries no XmlInclude of its own. A level below it would
        ''' need an XmlInclude here as well as on all four ancestors.
        ''' </summary>
        Private yanitEttnField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yanitEttn() As String
            Get
                ' Reachable only through a v5 instance, so callers holding a shallower type must
                ' check the runtime type first.
                Return Me.yanitEttnField
            End Get
            Set
                Me.yanitEttnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class gelenBelgeTutarBilgileri
        Inherits serviceReturnType
        
        ''' <summary>
        ''' Every member of gelenBelgeTutarBilgileri is a String, so numeric-looking values arrive
        ''' as their exact XML text with no rounding or normalization. Any arithmetic requires
        ''' parsing in calling code, where the chosen culture decides how separators are read.
        ''' </summary>
        Private belgeNoField As String
        
        Private belgeTarihiField As String
        
        Private ettnField As String
        
        ''' <summary>
        ''' The one member gelenBelgeTutarBilgileri has beyond those of gidenBelgeTutarBilgileri.
        ''' The two classes share no base besides serviceReturnType, so code handling both must
        ''' treat them as separate types.
        ''' </summary>
        Private gondericiVknField As String
        
        ''' <summary>
        ''' Each Oran field and its matching Tutar field are independent strings. Nothing here
        ''' checks that they agree or that either is numeric.
        ''' </summary>
        Private kdv18OranField As String
        
        ''' <summary>
        ''' Text only. A value such as 1,234.50 stays exactly as written until a caller parses it.
        ''' </summary>
        Private kdv18TutarField As String
        
        ''' <summary>
        ''' Same pairing rule as the kdv18 members: set and read independently of kdv1Tutar.
        ''' </summary>
        Private kdv1OranField As String
        
        Private kdv1TutarField As String
        
        ''' <summary>
        ''' Independent of kdv8Tutar; a missing element leaves Nothing rather than an empty string
        ''' or zero.
        ''' </summary>
        Private kdv8OranField As String
        
        Private kdv8TutarField As String
        
        ''' <summary>
        ''' String like every other member here, so an absent value and an empty value remain
        ''' distinguishable as Nothing versus "".
        ''' </summary>
        Private kdvTevkifatOranField As String
        
        Private kdvTevkifatTutariField As String
        
        ''' <summary>
        ''' Not computed from the kdv fields above. This class sums nothing, so any total is exactly
        ''' what the XML carried.
        ''' </summary>
        Private kdvToplamTutariField As String
        
        ''' <summary>
        ''' Stored apart from kdvToplamTutari. A caller that converts the total has to read this
        ''' member as well, because nothing attaches it to the amount field.
        ''' </summary>
        Private kdvToplamTutariDovizCinsiField As String
        
        ''' <summary>
        ''' Raw text, with no parse and no link to the amounts declared above it.
        ''' </summary>
        Private malHizmetToplamTutariField As String
        
        Private malHizmetToplamTutariDovizCinsiField As String
        
        ''' <summary>
        ''' Not derived from the totals above. The class never checks that this equals any
        ''' combination of them.
        ''' </summary>
        Private odenecekTutarField As String
        
        ''' <summary>
        ''' Independent string paired by name with odenecekTutar, with the same Nothing-when-absent
        ''' behavior.
        ''' </summary>
        Private odenecekTutarDovizCinsiField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeNo() As String
            Get
                ' Returns the stored text unchanged, possibly Nothing.
                Return Me.belgeNoField
            End Get
            Set
                Me.belgeNoField = value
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
        Public Property gondericiVkn() As String
            Get
                Return Me.gondericiVknField
            End Get
            Set
                Me.gondericiVknField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdv18Oran() As String
            Get
                ' Returns the raw string; converting it to a number is left to the caller.
                Return Me.kdv18OranField
            End Get
            Set
                Me.kdv18OranField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdv18Tutar() As String
            Get
                Return Me.kdv18TutarField
            End Get
            Set
                Me.kdv18TutarField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdv1Oran() As String
            Get
                Return Me.kdv1OranField
            End Get
            Set
                Me.kdv1OranField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdv1Tutar() As String
            Get
                Return Me.kdv1TutarField
            End Get
            Set
                Me.kdv1TutarField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdv8Oran() As String
            Get
                Return Me.kdv8OranField
            End Get
            Set
                Me.kdv8OranField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdv8Tutar() As String
            Get
                Return Me.kdv8TutarField
            End Get
            Set
                Me.kdv8TutarField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdvTevkifatOran() As String
            Get
                Return Me.kdvTevkifatOranField
            End Get
            Set
                Me.kdvTevkifatOranField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdvTevkifatTutari() As String
            Get
                Return Me.kdvTevkifatTutariField
            End Get
            Set
                Me.kdvTevkifatTutariField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdvToplamTutari() As String
            Get
                Return Me.kdvToplamTutariField
            End Get
            Set
                Me.kdvToplamTutariField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdvToplamTutariDovizCinsi() As String
            Get
                Return Me.kdvToplamTutariDovizCinsiField
            End Get
            Set
                Me.kdvToplamTutariDovizCinsiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property malHizmetToplamTutari() As String
            Get
                Return Me.malHizmetToplamTutariField
            End Get
            Set
                Me.malHizmetToplamTutariField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property malHizmetToplamTutariDovizCinsi() As String
            Get
                Return Me.malHizmetToplamTutariDovizCinsiField
            End Get
            Set
                Me.malHizmetToplamTutariDovizCinsiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property odenecekTutar() As String
            Get
                ' Returns the text as received. Comparing two such values numerically requires
                ' parsing both first.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class gidenBelgeTutarBilgileri
        Inherits serviceReturnType
        
        ''' <summary>
        ''' gidenBelgeTutarBilgileri has the same members as gelenBelgeTutarBilgileri except
        ''' gondericiVkn. All of them are Strings with no parsing, so the same caller-side
        ''' conversion rules apply.
        ''' </summary>
        Private belgeNoField As String
        
        Private belgeTarihiField As String
        
        ''' <summary>
        ''' Plain text held with no format check.
        ''' </summary>
        Private ettnField As String
        
        ''' <summary>
        ''' Independent of kdv18Tutar; neither field is validated or cross-checked.
        ''' </summary>
        Private kdv18OranField As String
        
        Private kdv18TutarField As String
        
        Private kdv1OranField As String
        
        Private kdv1TutarField As String
        
        Private kdv8OranField As String
        
        Private kdv8TutarField As String
        
        Private kdvTevkifatOranField As String
        
        Private kdvTevkifatTutariField As String
        
        ''' <summary>
        ''' Not computed from the rate and amount fields. It holds only what the XML supplied.
        ''' </summary>
        Private kdvToplamTutariField As String
        
        Private kdvToplamTutariDovizCinsiField As String
        
        Private malHizmetToplamTutariField As String
        
        Private malHizmetToplamTutariDovizCinsiField As String
        
        ''' <summary>
        ''' Raw string. Numeric use requires parsing in calling code.
        ''' </summary>
        Private odenecekTutarField As String
        
        Private odenecekTutarDovizCinsiField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeNo() As String
            Get
                ' Returns the stored value unchanged, which may be Nothing.
                Return Me.belgeNoField
            End Get
            Set
                Me.belgeNoField = value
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
        Public Property kdv18Oran() As String
            Get
                Return Me.kdv18OranField
            End Get
            Set
                Me.kdv18OranField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdv18Tutar() As String
            Get
                ' The getter performs no conversion, so the exact text received is returned.
                Return Me.kdv18TutarField
            End Get
            Set
                Me.kdv18TutarField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdv1Oran() As String
            Get
                Return Me.kdv1OranField
            End Get
            Set
                Me.kdv1OranField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdv1Tutar() As String
            Get
                Return Me.kdv1TutarField
            End Get
            Set
                Me.kdv1TutarField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdv8Oran() As String
            Get
                Return Me.kdv8OranField
            End Get
            Set
                Me.kdv8OranField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdv8Tutar() As String
            Get
                Return Me.kdv8TutarField
            End Get
            Set
                Me.kdv8TutarField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdvTevkifatOran() As String
            Get
                Return Me.kdvTevkifatOranField
            End Get
            Set
                Me.kdvTevkifatOranField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdvTevkifatTutari() As String
            Get
                Return Me.kdvTevkifatTutariField
            End Get
            Set
                Me.kdvTevkifatTutariField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdvToplamTutari() As String
            Get
                Return Me.kdvToplamTutariField
            End Get
            Set
                Me.kdvToplamTutariField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kdvToplamTutariDovizCinsi() As String
            Get
                Return Me.kdvToplamTutariDovizCinsiField
            End Get
            Set
                Me.kdvToplamTutariDovizCinsiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property malHizmetToplamTutari() As String
            Get
                Return Me.malHizmetToplamTutariField
            End Get
            Set
                Me.malHizmetToplamTutariField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property malHizmetToplamTutariDovizCinsi() As String
            Get
                Return Me.malHizmetToplamTutariDovizCinsiField
            End Get
            Set
                Me.malHizmetToplamTutariDovizCinsiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property odenecekTutar() As String
            Get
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
                ' Last member of this class; read with no pairing logic tying it to odenecekTutar.
                Return Me.odenecekTutarDovizCinsiField
            End Get
            Set
                Me.odenecekTutarDovizCinsiField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class faturaTarihcesiData
        Inherits serviceReturnType
        
        ''' <summary>
        ''' faturaTarihcesiData mirrors irsaliyeTarihcesiData member for member except faturaEttn.
        ''' The two share only serviceReturnType, so no common typed access exists.
        ''' </summary>
        Private bagliKayitIdField As String
        
        ''' <summary>
        ''' Text with no identifier parsing. It stays Nothing when the record lacks the element.
        ''' </summary>
        Private faturaEttnField As String
        
        ''' <summary>
        ''' Parsed as xs:short, range -32768 to 32767. A value such as 40000 makes the whole
        ''' deserialization throw, and an absent element leaves 0.
        ''' </summary>
        Private islemField As Short
        
        ''' <summary>
        ''' Text companion to islem. The two fields are set and read independently.
        ''' </summary>
        Private islemAciklamaField As String
        
        ''' <summary>
        ''' SByte maps to xs:byte, range -128 to 127. A value such as 200 cannot be stored, so
        ''' deserialization of the whole record fails with an exception.
        ''' </summary>
        Private islemKanaliField As SByte
        
        ''' <summary>
        ''' Independent of islemKanali. Nothing here maps the number to this text or back.
        ''' </summary>
        Private islemKanaliAciklamaField As String
        
        ''' <summary>
        ''' Held as a string rather than a code, so callers compare text values directly.
        ''' </summary>
        Private islemSonucuField As String
        
        ''' <summary>
        ''' Unparsed text. Any conversion to a structured value happens outside this class.
        ''' </summary>
        Private islemZamaniField As String
        
        Private kullaniciField As String
        
        ''' <summary>
        ''' Plain string with no format validation.
        ''' </summary>
        Private kullaniciIpField As String
        
        ''' <summary>
        ''' Separate from faturaEttn and bagliKayitId. The class does not relate these three values
        ''' to each other.
        ''' </summary>
        Private zarfEttnField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property bagliKayitId() As String
            Get
                Return Me.bagliKayitIdField
            End Get
            Set
                Me.bagliKayitIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property faturaEttn() As String
            Get
                Return Me.faturaEttnField
            End Get
            Set
                Me.faturaEttnField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islem() As Short
            Get
                ' Returns 0 when the element was missing, the same value a genuine 0 would give.
                Return Me.islemField
            End Get
            Set
                Me.islemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islemAciklama() As String
            Get
                Return Me.islemAciklamaField
            End Get
            Set
                Me.islemAciklamaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islemKanali() As SByte
            Get
                ' Returns the signed byte as deserialized. Widening to Integer in caller code
                ' keeps negative values negative.
                Return Me.islemKanaliField
            End Get
            Set
                ' Accepts any SByte; values outside -128 to 127 cannot be assigned at all, because
                ' the narrowing fails before this setter runs.
                Me.islemKanaliField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islemKanaliAciklama() As String
            Get
                Return Me.islemKanaliAciklamaField
            End Get
            Set
                Me.islemKanaliAciklamaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islemSonucu() As String
            Get
                Return Me.islemSonucuField
            End Get
            Set
                Me.islemSonucuField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islemZamani() As String
            Get
                Return Me.islemZamaniField
            End Get
            Set
                Me.islemZamaniField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kullanici() As String
            Get
                Return Me.kullaniciField
            End Get
            Set
                Me.kullaniciField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kullaniciIp() As String
            Get
                Return Me.kullaniciIpField
            End Get
            Set
                Me.kullaniciIpField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property zarfEttn() As String
            Get
                Return Me.zarfEttnField
            End Get
            Set
                Me.zarfEttnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class gidenBelgeleriListeleData
        Inherits serviceReturnType
        
        ''' <summary>
        ''' Every member of gidenBelgeleriListeleData is a String, so even codes and status values
        ''' arrive as unparsed text, and a missing element leaves Nothing.
        ''' </summary>
        Private alimDurumuField As String
        
        ''' <summary>
        ''' Raw text with no parsing applied.
        ''' </summary>
        Private alimZamaniField As String
        
        ''' <summary>
        ''' Text only. Any numeric form is left as written.
        ''' </summary>
        Private belgeOidField As String
        
        ''' <summary>
        ''' Kept as received; ordering records by this member sorts strings, not parsed values.
        ''' </summary>
        Private belgeTarihiField As String
        
        ''' <summary>
        ''' A string rather than a numeric code, so callers compare text.
        ''' </summary>
        Private belgeTuruField As String
        
        Private ettnField As String
        
        ''' <summary>
        ''' Nothing when the element is absent and "" when it is present but empty; callers testing
        ''' for an error should handle both.
        ''' </summary>
        Private hataMesajiField As String
        
        ''' <summary>
        ''' Plain string with no length or character check.
        ''' </summary>
        Private islemYapanVknField As String
        
        Private kaynakField As String
        
        Private kullaniciKoduField As String
        
        ''' <summary>
        ''' Independent of ettn and belgeOid; no field in this class links them.
        ''' </summary>
        Private yerelBelgeNoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property alimDurumu() As String
            Get
                Return Me.alimDurumuField
            End Get
            Set
                Me.alimDurumuField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property alimZamani() As String
            Get
                Return Me.alimZamaniField
            End Get
            Set
                Me.alimZamaniField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property belgeOid() As String
            Get
                ' Returns the stored text unchanged.
                Return Me.belgeOidField
            End Get
            Set
                Me.belgeOidField = value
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
        Public Property ettn() As String
            Get
                ' May return Nothing when the element was omitted.
                Return Me.ettnField
            End Get
            Set
                Me.ettnField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property hataMesaji() As String
            Get
                Return Me.hataMesajiField
            End Get
            Set
                Me.hataMesajiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islemYapanVkn() As String
            Get
                Return Me.islemYapanVknField
            End Get
            Set
                Me.islemYapanVknField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kaynak() As String
            Get
                Return Me.kaynakField
            End Get
            Set
                Me.kaynakField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kullaniciKodu() As String
            Get
                Return Me.kullaniciKoduField
            End Get
            Set
                Me.kullaniciKoduField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yerelBelgeNo() As String
            Get
                ' Last member of the class; the getter applies no default or trimming.
                Return Me.yerelBelgeNoField
            End Get
            Set
                Me.yerelBelgeNoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.connector.uut.cs.com.tr/")>  _
    Partial Public Class irsaliyeTarihcesiData
        Inherits serviceReturnType
        
        ''' <summary>
        ''' irsaliyeTarihcesiData has the same member layout and types as faturaTarihcesiData, with
        ''' irsaliyeEttn in place of faturaEttn, so the same Short and SByte range limits apply.
        ''' </summary>
        Private bagliKayitIdField As String
        
        ''' <summary>
        ''' Plain text, Nothing when the element is absent.
        ''' </summary>
        Private irsaliyeEttnField As String
        
        ''' <summary>
        ''' xs:short range applies: a value such as -40000 aborts deserialization, and a missing
        ''' element leaves 0.
        ''' </summary>
        Private islemField As Short
        
        Private islemAciklamaField As String
        
        ''' <summary>
        ''' Range -128 to 127, as in faturaTarihcesiData. An out-of-range value in the XML fails the
        ''' whole record.
        ''' </summary>
        Private islemKanaliField As SByte
        
        Private islemKanaliAciklamaField As String
        
        ''' <summary>
        ''' Text result with no code mapping in this class.
        ''' </summary>
        Private islemSonucuField As String
        
        Private islemZamaniField As String
        
        Private kullaniciField As String
        
        Private kullaniciIpField As String
        
        ''' <summary>
        ''' Independent of irsaliyeEttn and bagliKayitId; nothing checks their relationship.
        ''' </summary>
        Private zarfEttnField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property bagliKayitId() As String
            Get
                Return Me.bagliKayitIdField
            End Get
            Set
                Me.bagliKayitIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property irsaliyeEttn() As String
            Get
                Return Me.irsaliyeEttnField
            End Get
            Set
                Me.irsaliyeEttnField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islem() As Short
            Get
                ' Returns 0 for a record with no islem element.
                Return Me.islemField
            End Get
            Set
                Me.islemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islemAciklama() As String
            Get
                Return Me.islemAciklamaField
            End Get
            Set
                Me.islemAciklamaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islemKanali() As SByte
            Get
                ' Returns the signed byte exactly as parsed.
                Return Me.islemKanaliField
            End Get
            Set
                ' The SByte type bounds any assigned value, so out-of-range input fails at the
                ' conversion before this line runs.
                Me.islemKanaliField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islemKanaliAciklama() As String
            Get
                Return Me.islemKanaliAciklamaField
            End Get
            Set
                Me.islemKanaliAciklamaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islemSonucu() As String
            Get
                Return Me.islemSonucuField
            End Get
            Set
                Me.islemSonucuField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islemZamani() As String
            Get
                Return Me.islemZamaniField
            End Get
            Set
                Me.islemZamaniField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kullanici() As String
            Get
                Return Me.kullaniciField
            End Get
            Set
                Me.kullaniciField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kullaniciIp() As String
            Get
                Return Me.kullaniciIpField
            End Get
            Set
                Me.kullaniciIpField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property zarfEttn() As String
            Get
                ' Returns the raw string, possibly Nothing.
                Return Me.zarfEttnField
            End Get
            Set
                Me.zarfEttnField = value
            End Set
        End Property
    End Class
End Namespace
