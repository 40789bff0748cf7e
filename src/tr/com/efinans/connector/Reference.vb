' Declares data types that XmlSerializer maps to and from the elements of a web service, and
' event-argument types that return the results of asynchronous calls. Each data class is a
' property bag: every public property reads or writes one private backing field with no checks,
' and only the attributes decide the XML shape. Optional numeric elements pair a value property
' with a Boolean ending in Specified, which the serializer reads before writing and sets after
' reading. Each CompletedEventArgs class keeps the results array from its constructor and exposes
' element 0, cast to one type, through Result, which throws first on failure or cancellation.
Option Strict Off
Option Explicit On

Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace tr.com.efinans.connector
    
    ''' <summary>
    ''' Holds one record of eleven elements, each property mapping to a child element of the same
    ''' name. Serializable lets field-walking formatters copy the private backing fields.
    ''' DebuggerStepThrough makes the debugger step over the accessors, and DesignerCategory("code")
    ''' keeps design tools from opening the class in a designer view. XmlType places the complex
    ''' type in the service namespace, while the Unqualified form on every property writes child
    ''' elements without a namespace. Element names must therefore match the service's local names
    ''' exactly, letter case included.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://service.connector.uut.cs.com.tr/")>  _
    Public Class eFaturaKayitliKullaniciFark
        
        ''' <summary>
        ''' Kept as String, so the serializer copies the element text unchanged, with no parsing or
        ''' format check. A missing element leaves Nothing, and a Nothing value is left out when the
        ''' object is written.
        ''' </summary>
        Private eklemeTarihiField As String
        
        Private etiketField As String
        
        Private hesapTipiField As String
        
        ''' <summary>
        ''' An Integer with no Specified companion, so it is always written. A response that lacks
        ''' the element leaves it at 0, which cannot be told apart from a 0 the service actually
        ''' sent. The same holds for tip below.
        ''' </summary>
        Private islemTipiField As Integer
        
        Private islemeZamaniField As String
        
        ''' <summary>
        ''' A Boolean with no Specified companion: it is always serialized, written as "true" or
        ''' "false", and an absent element reads as False. On reading, text other than true, false,
        ''' 1 or 0 makes deserialization fail.
        ''' </summary>
        Private kamuKurulusuField As Boolean
        
        Private kayitZamaniField As String
        
        ''' <summary>
        ''' A plain string with no format enforced here. Whatever text the element carried is stored
        ''' as is.
        ''' </summary>
        Private oidField As String
        
        Private tipField As Integer
        
        Private unvanField As String
        
        Private vknTcknField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property eklemeTarihi() As String
            Get
                ' Returns the backing field directly, with no default substituted, so Nothing
                ' comes back when the element was absent from the response.
                Return Me.eklemeTarihiField
            End Get
            Set
                ' Stores the value as given, with no validation, trimming or length check. The
                ' caller must supply text in the form the service expects, because nothing here
                ' rejects it.
                Me.eklemeTarihiField = value
            End Set
        End Property
        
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
        Public Property hesapTipi() As String
            Get
                Return Me.hesapTipiField
            End Get
            Set
                Me.hesapTipiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islemTipi() As Integer
            Get
                ' Returns the full Int32 value as read. No range or enumeration check is applied,
                ' so any integer the service sends passes through.
                Return Me.islemTipiField
            End Get
            Set
                Me.islemTipiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islemeZamani() As String
            Get
                Return Me.islemeZamaniField
            End Get
            Set
                Me.islemeZamaniField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kamuKurulusu() As Boolean
            Get
                ' False here can mean either that the service sent false or that the element was
                ' missing. The type keeps no flag to tell the two apart.
                Return Me.kamuKurulusuField
            End Get
            Set
                Me.kamuKurulusuField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kayitZamani() As String
            Get
                ' The same pass-through string behavior as eklemeTarihi: the text is neither
                ' parsed nor compared with the other time-like fields of this class.
                Return Me.kayitZamaniField
            End Get
            Set
                Me.kayitZamaniField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property oid() As String
            Get
                Return Me.oidField
            End Get
            Set
                Me.oidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tip() As Integer
            Get
                ' Compared with mukellefAktifEtiketList.tip, which is a String, this tip is an
                ' Integer. Code that relates the two types must convert between them explicitly.
                Return Me.tipField
            End Get
            Set
                Me.tipField = value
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
        Public Property vknTckn() As String
            Get
                Return Me.vknTcknField
            End Get
            Set
                Me.vknTcknField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://service.connector.uut.cs.com.tr/")>  _
    Public Class eIrsaliyeKayitliKullaniciFark
        
        ''' <summary>
        ''' Has the same shape as eFaturaKayitliKullaniciFark, except that etiketOlusturulmaZamani
        ''' takes the place of eklemeTarihi. The two classes share no base type, so an instance of
        ''' one cannot be assigned to the other, and code that handles both needs separate paths.
        ''' </summary>
        Private etiketField As String
        
        ''' <summary>
        ''' Stored as a String, so the serializer does no conversion on it. Both the element order
        ''' and its presence depend solely on what the service sends.
        ''' </summary>
        Private etiketOlusturulmaZamaniField As String
        
        Private hesapTipiField As String
        
        ''' <summary>
        ''' Always serialized because it has no Specified companion. A missing element reads as 0.
        ''' </summary>
        Private islemTipiField As Integer
        
        Private islemeZamaniField As String
        
        ''' <summary>
        ''' Like its twin in eFaturaKayitliKullaniciFark, an absent element and an explicit false
        ''' both end up as False.
        ''' </summary>
        Private kamuKurulusuField As Boolean
        
        Private kayitZamaniField As String
        
        Private oidField As String
        
        Private tipField As Integer
        
        Private unvanField As String
        
        Private vknTcknField As String
        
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
                ' A direct return of the backing field. Nothing means the element was not present.
                Return Me.etiketOlusturulmaZamaniField
            End Get
            Set
                Me.etiketOlusturulmaZamaniField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property hesapTipi() As String
            Get
                Return Me.hesapTipiField
            End Get
            Set
                Me.hesapTipiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islemTipi() As Integer
            Get
                ' Any Int32 value passes through unchecked, and reading does not affect the
                ' related fields.
                Return Me.islemTipiField
            End Get
            Set
                Me.islemTipiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islemeZamani() As String
            Get
                Return Me.islemeZamaniField
            End Get
            Set
                Me.islemeZamaniField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kamuKurulusu() As Boolean
            Get
                ' Returns the stored flag. No other property of this class reads it or changes it.
                Return Me.kamuKurulusuField
            End Get
            Set
                Me.kamuKurulusuField = value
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
        Public Property oid() As String
            Get
                Return Me.oidField
            End Get
            Set
                Me.oidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tip() As Integer
            Get
                Return Me.tipField
            End Get
            Set
                Me.tipField = value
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
        Public Property vknTckn() As String
            Get
                Return Me.vknTcknField
            End Get
            Set
                Me.vknTcknField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://service.connector.uut.cs.com.tr/")>  _
    Public Class mukellefAktifEtiketList
        
        ''' <summary>
        ''' Both members are strings, unlike the Integer tip of the two classes above. Instances
        ''' reach callers as elements of the array returned by
        ''' getMukellefAktifEtiketListCompletedEventArgs.Result.
        ''' </summary>
        Private etiketField As String
        
        Private tipField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property etiket() As String
            Get
                ' Returns the element text as read, with no normalization applied.
                Return Me.etiketField
            End Get
            Set
                Me.etiketField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tip() As String
            Get
                Return Me.tipField
            End Get
            Set
                ' Accepts any string. No list of allowed values is enforced in this class.
                Me.tipField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://service.connector.uut.cs.com.tr/")>  _
    Public Class sorumluFirmaKontoruSorgula
        Inherits serviceReturnType
        
        ''' <summary>
        ''' Derives from serviceReturnType, so an instance can be held in a serviceReturnType()
        ''' array such as sorumluFirmaKontorSorgulaCompletedEventArgs.Result. Callers then need a
        ''' TypeOf check or a cast to reach these members. XmlSerializer writes and reads the base
        ''' type's members before the ones declared here.
        ''' </summary>
        Private sorumluFirmaUnvanField As String
        
        Private sorumluFirmaVKNTCKNField As String
        
        Private musteriUnvanField As String
        
        Private musteriVKNTCKNField As String
        
        Private faturaTipiField As String
        
        Private irsaliyeTipiField As String
        
        ''' <summary>
        ''' gelenFaturaAdedi and gelenFaturaAdediSpecified work as a pair. When writing, the element
        ''' is emitted only if the flag is True, so setting the value alone sends nothing. After
        ''' reading, the flag is True only when the element was present, which separates a real 0
        ''' from an absent one.
        ''' </summary>
        Private gelenFaturaAdediField As Long
        
        ''' <summary>
        ''' Defaults to False, so every optional count starts out as not sent until a caller sets
        ''' its flag.
        ''' </summary>
        Private gelenFaturaAdediFieldSpecified As Boolean
        
        Private gidenFaturaAdediField As Long
        
        Private gidenFaturaAdediFieldSpecified As Boolean
        
        Private gelenIrsaliyeAdediField As Long
        
        Private gelenIrsaliyeAdediFieldSpecified As Boolean
        
        Private gidenIrsaliyeAdediField As Long
        
        Private gidenIrsaliyeAdediFieldSpecified As Boolean
        
        ''' <summary>
        ''' No code in this class links toplamAdet to the four counts above. With counts 3, 2, 1 and
        ''' 0, it stays at whatever was read or set and is not recomputed as 6.
        ''' </summary>
        Private toplamAdetField As Long
        
        Private toplamAdetFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Double, so fractional balances are kept, but with binary rounding. Adding 0.1 and 0.2
        ''' from two instances gives 0.30000000000000004, not 0.3.
        ''' </summary>
        Private sorumluFirmaKalanKontorField As Double
        
        Private sorumluFirmaKalanKontorFieldSpecified As Boolean
        
        ''' <summary>
        ''' Follows the same optional pattern as sorumluFirmaKalanKontor, with its own independent
        ''' Specified flag.
        ''' </summary>
        Private musteriKalanKontorField As Double
        
        Private musteriKalanKontorFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sorumluFirmaUnvan() As String
            Get
                Return Me.sorumluFirmaUnvanField
            End Get
            Set
                Me.sorumluFirmaUnvanField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sorumluFirmaVKNTCKN() As String
            Get
                Return Me.sorumluFirmaVKNTCKNField
            End Get
            Set
                Me.sorumluFirmaVKNTCKNField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property musteriUnvan() As String
            Get
                Return Me.musteriUnvanField
            End Get
            Set
                Me.musteriUnvanField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property musteriVKNTCKN() As String
            Get
                Return Me.musteriVKNTCKNField
            End Get
            Set
                Me.musteriVKNTCKNField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property faturaTipi() As String
            Get
                Return Me.faturaTipiField
            End Get
            Set
                Me.faturaTipiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property irsaliyeTipi() As String
            Get
                Return Me.irsaliyeTipiField
            End Get
            Set
                Me.irsaliyeTipiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gelenFaturaAdedi() As Long
            Get
                ' Returns 0 when the element was absent. Check gelenFaturaAdediSpecified to know
                ' whether 0 was actually sent.
                Return Me.gelenFaturaAdediField
            End Get
            Set
                ' Setting the count does not touch gelenFaturaAdediSpecified. A caller building a
                ' request must also set that flag, or the element is silently dropped.
                Me.gelenFaturaAdediField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gelenFaturaAdediSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it
                ' through the name pattern value-property-name plus Specified, so renaming either
                ' side breaks the pairing.
                Return Me.gelenFaturaAdediFieldSpecified
            End Get
            Set
                Me.gelenFaturaAdediFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gidenFaturaAdedi() As Long
            Get
                ' Returns the stored count. Its meaning depends on gidenFaturaAdediSpecified, just
                ' as for the other counts.
                Return Me.gidenFaturaAdediField
            End Get
            Set
                Me.gidenFaturaAdediField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gidenFaturaAdediSpecified() As Boolean
            Get
                Return Me.gidenFaturaAdediFieldSpecified
            End Get
            Set
                Me.gidenFaturaAdediFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gelenIrsaliyeAdedi() As Long
            Get
                Return Me.gelenIrsaliyeAdediField
            End Get
            Set
                Me.gelenIrsaliyeAdediField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gelenIrsaliyeAdediSpecified() As Boolean
            Get
                ' True after deserialization only if a gelenIrsaliyeAdedi element appeared in the
                ' response.
                Return Me.gelenIrsaliyeAdediFieldSpecified
            End Get
            Set
                Me.gelenIrsaliyeAdediFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gidenIrsaliyeAdedi() As Long
            Get
                Return Me.gidenIrsaliyeAdediField
            End Get
            Set
                Me.gidenIrsaliyeAdediField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gidenIrsaliyeAdediSpecified() As Boolean
            Get
                Return Me.gidenIrsaliyeAdediFieldSpecified
            End Get
            Set
                Me.gidenIrsaliyeAdediFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property toplamAdet() As Long
            Get
                ' Returns the stored total. No sum of the other counts is computed here.
                Return Me.toplamAdetField
            End Get
            Set
                Me.toplamAdetField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property toplamAdetSpecified() As Boolean
            Get
                Return Me.toplamAdetFieldSpecified
            End Get
            Set
                ' Must be True for toplamAdet to be written, even if toplamAdet holds a nonzero
                ' value.
                Me.toplamAdetFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sorumluFirmaKalanKontor() As Double
            Get
                ' Gives the Double exactly as parsed. Format it with care when displaying, since
                ' binary rounding can show extra digits.
                Return Me.sorumluFirmaKalanKontorField
            End Get
            Set
                Me.sorumluFirmaKalanKontorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sorumluFirmaKalanKontorSpecified() As Boolean
            Get
                Return Me.sorumluFirmaKalanKontorFieldSpecified
            End Get
            Set
                Me.sorumluFirmaKalanKontorFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property musteriKalanKontor() As Double
            Get
                Return Me.musteriKalanKontorField
            End Get
            Set
                ' Stores the value without rounding. Whether it is sent depends on
                ' musteriKalanKontorSpecified.
                Me.musteriKalanKontorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property musteriKalanKontorSpecified() As Boolean
            Get
                ' False by default and after reading a response that lacks the element, in which
                ' case musteriKalanKontor stays at 0.
                Return Me.musteriKalanKontorFieldSpecified
            End Get
            Set
                Me.musteriKalanKontorFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://service.connector.uut.cs.com.tr/")>  _
    Public Class gidenBelgeleriListeleDataExt
        Inherits serviceReturnType
        
        ''' <summary>
        ''' Derives from serviceReturnType and holds one entry of a listing. It mixes plain strings,
        ''' which are omitted when Nothing, with two optional Short codes and an optional Decimal
        ''' amount, which are sent only when their Specified flags are True.
        ''' </summary>
        Private alimDurumuField As String
        
        Private alimZamaniField As String
        
        Private belgeOidField As String
        
        Private belgeTarihiField As String
        
        Private belgeTuruField As String
        
        Private dovizCinsiField As String
        
        Private ettnField As String
        
        Private gonderimCevabiDetayiField As String
        
        ''' <summary>
        ''' A Short holds -32768 to 32767. Element text outside that range, such as 40000, makes
        ''' XmlSerializer fail the whole read rather than wrap or truncate the value.
        ''' </summary>
        Private gonderimCevabiKoduField As Short
        
        Private gonderimCevabiKoduFieldSpecified As Boolean
        
        ''' <summary>
        ''' Also a Short with its own Specified flag. A 0 here is meaningful only when
        ''' gonderimDurumuSpecified is True.
        ''' </summary>
        Private gonderimDurumuField As Short
        
        Private gonderimDurumuFieldSpecified As Boolean
        
        ''' <summary>
        ''' A free-text string passed through unchanged. It is not linked to gonderimCevabiKodu by
        ''' any code in this class.
        ''' </summary>
        Private hataMesajiField As String
        
        Private invoiceIDField As String
        
        Private islemYapanVknField As String
        
        Private kaynakField As String
        
        Private kullaniciKoduField As String
        
        ''' <summary>
        ''' A Decimal keeps decimal digits exactly, so 0.1 stays 0.1, unlike the Double balances in
        ''' sorumluFirmaKontoruSorgula. An absent element leaves 0 with payableAmountSpecified
        ''' False.
        ''' </summary>
        Private payableAmountField As Decimal
        
        Private payableAmountFieldSpecified As Boolean
        
        Private profileIDField As String
        
        Private receiverNameField As String
        
        ''' <summary>
        ''' The element name comes from the property name, so this exact spelling must stay.
        ''' Renaming the property would change the element the serializer expects and leave the
        ''' value unread.
        ''' </summary>
        Private recieverContactField As String
        
        Private senderContactField As String
        
        Private senderNameField As String
        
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
        Public Property dovizCinsi() As String
            Get
                Return Me.dovizCinsiField
            End Get
            Set
                Me.dovizCinsiField = value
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
        Public Property gonderimCevabiKodu() As Short
            Get
                ' Returns the stored code. Check gonderimCevabiKoduSpecified before treating 0 as
                ' a real answer.
                Return Me.gonderimCevabiKoduField
            End Get
            Set
                ' Setting the code alone does not mark it as specified for serialization.
                Me.gonderimCevabiKoduField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gonderimCevabiKoduSpecified() As Boolean
            Get
                Return Me.gonderimCevabiKoduFieldSpecified
            End Get
            Set
                ' Flipping this to False drops gonderimCevabiKodu from the output even when the
                ' value is nonzero.
                Me.gonderimCevabiKoduFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gonderimDurumu() As Short
            Get
                Return Me.gonderimDurumuField
            End Get
            Set
                ' Stores any Short. No range of allowed status values is checked here.
                Me.gonderimDurumuField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gonderimDurumuSpecified() As Boolean
            Get
                Return Me.gonderimDurumuFieldSpecified
            End Get
            Set
                Me.gonderimDurumuFieldSpecified = value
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
        Public Property invoiceID() As String
            Get
                Return Me.invoiceIDField
            End Get
            Set
                Me.invoiceIDField = value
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
        Public Property payableAmount() As Decimal
            Get
                ' Returns the exact Decimal as read. Its currency is carried separately in
                ' dovizCinsi and is not applied here.
                Return Me.payableAmountField
            End Get
            Set
                Me.payableAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property payableAmountSpecified() As Boolean
            Get
                Return Me.payableAmountFieldSpecified
            End Get
            Set
                ' Must be True for payableAmount to be written. A value of 0 with the flag set is
                ' still sent as an element.
                Me.payableAmountFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property profileID() As String
            Get
                Return Me.profileIDField
            End Get
            Set
                Me.profileIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property receiverName() As String
            Get
                Return Me.receiverNameField
            End Get
            Set
                Me.receiverNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property recieverContact() As String
            Get
                ' Returns the text read from the recieverContact element, which is unrelated to
                ' receiverName by any code here.
                Return Me.recieverContactField
            End Get
            Set
                Me.recieverContactField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property senderContact() As String
            Get
                Return Me.senderContactField
            End Get
            Set
                Me.senderContactField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property senderName() As String
            Get
                Return Me.senderNameField
            End Get
            Set
                Me.senderNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yerelBelgeNo() As String
            Get
                ' The last element of this type. The serializer has no other use for it beyond
                ' passing the text through.
                Return Me.yerelBelgeNoField
            End Get
            Set
                Me.yerelBelgeNoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://service.connector.uut.cs.com.tr/")>  _
    Public Class gelenBelgeDurumv6
        Inherits gelenBelgeDurumv5
        
        ''' <summary>
        ''' Adds one string element to everything inherited from gelenBelgeDurumv5. The serializer
        ''' handles the inherited elements before resmiYaziItirazDurum.
        ''' </summary>
        Private resmiYaziItirazDurumField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property resmiYaziItirazDurum() As String
            Get
                ' Returns Nothing when the response carries no resmiYaziItirazDurum element.
                Return Me.resmiYaziItirazDurumField
            End Get
            Set
                Me.resmiYaziItirazDurumField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://service.connector.uut.cs.com.tr/")>  _
    Public Class gidenBelgeDurumv7
        Inherits gidenBelgeDurumv6
        
        ''' <summary>
        ''' Adds two string elements on top of what gidenBelgeDurumv6 provides. Both are omitted
        ''' from the output when left as Nothing.
        ''' </summary>
        Private gibFaturaIptalDurumField As String
        
        ''' <summary>
        ''' This field belongs to gidenBelgeDurumv7 alone. The same-named property on
        ''' gelenBelgeDurumv6 stores its value in that class's own field, so the two classes never
        ''' share state.
        ''' </summary>
        Private resmiYaziItirazDurumField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gibFaturaIptalDurum() As String
            Get
                Return Me.gibFaturaIptalDurumField
            End Get
            Set
                Me.gibFaturaIptalDurumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property resmiYaziItirazDurum() As String
            Get
                ' Returns this class's own field, with no fallback to any inherited member.
                Return Me.resmiYaziItirazDurumField
            End Get
            Set
                Me.resmiYaziItirazDurumField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenBelgeleriListeleNewCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array given to the constructor. Assignment keeps the reference rather than a
        ''' copy, and only index 0 is ever read, so any further entries are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend means only code in this assembly can create instances. MyBase.New records the
        ''' error, the cancellation flag and the user state that AsyncCompletedEventArgs exposes as
        ''' Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored after the base constructor, so Error and Cancelled are already fixed before
            ' any results can be read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As serviceReturnType()
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' Error is set, and otherwise an InvalidOperationException when Cancelled is True.
                ' Read Result only after checking those two, or inside a Try block.
                Me.RaiseExceptionIfNecessary
                ' Index 0 must exist: a Nothing or empty results array makes this line throw. The
                ' cast to an array type returns Nothing for a Nothing element and throws
                ' InvalidCastException for an element of another type.
                Return CType(Me.results(0),serviceReturnType())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class kamuFaturalariHarcamaBiriminiGuncelleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference passed in. Result below reads it only after the error and
            ' cancellation checks.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As belgeGonderResp
            Get
                Me.RaiseExceptionIfNecessary
                ' A reference cast with no conversion. A belgeGonderResp element comes back as the
                ' same object, and Nothing stays Nothing.
                Return CType(Me.results(0),belgeGonderResp)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenBelgeIndirExtCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Only the first slot of this array matters to Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Throws before returning any bytes if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the same Byte array object held in results, not a copy. Changes a caller
                ' makes to the bytes are visible to every later read of Result on this instance.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gidenBelgeIndirExtCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the results array given by the caller of the Friend constructor, unchanged.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Works the same way as gelenBelgeIndirExtCompletedEventArgs.Result: the shared
                ' array is returned, and a non-byte-array element throws InvalidCastException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenIrsaliyeIndirCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The reference is kept as is, so whoever built the array still shares it with this
            ' instance.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing first element gives a Nothing result rather than an empty array, so
                ' callers must test for Nothing before reading Length.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenFaturaIndirCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The constructor does no validation, so a mismatched or empty array surfaces only
            ' when Result is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as a Byte array after the error and cancellation checks.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getMukellefAktifEtiketListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Holds the array whose first element is expected to be a mukellefAktifEtiketList
            ' array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As mukellefAktifEtiketList()
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned array is the stored object itself, so sorting or editing it changes
                ' what later reads of Result see.
                Return CType(Me.results(0),mukellefAktifEtiketList())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sorumluFirmaKontorSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The stored reference is read by Result only.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As serviceReturnType()
            Get
                Me.RaiseExceptionIfNecessary
                ' The array is typed as serviceReturnType(), so its elements may be derived
                ' instances such as sorumluFirmaKontoruSorgula. Test with TypeOf before casting an
                ' element.
                Return CType(Me.results(0),serviceReturnType())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenStandartRaporlariAlV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The constructor only forwards the state to the base class and keeps the array, with
            ' no other work.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as a Byte array, shared rather than copied, after
                ' RaiseExceptionIfNecessary passes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaGibIleIadeEdildiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept until Result is read. Nothing here examines the array earlier.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A CType from Object to Boolean uses Visual Basic's runtime conversion: a boxed
                ' Boolean unboxes, Nothing becomes False, and a string such as "True" is parsed. A
                ' Nothing first element therefore reads as False rather than throwing.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
End Namespace
