Option Strict On
Option Explicit On

Imports System

Namespace tr.com.efinans.earsivconnector
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class faturaDTO
        
        ''' <summary>
        ''' One invoice record as the service exchanges it. Each property maps to a child element of
        ''' the same name with no namespace prefix, so renaming a property renames the element. The
        ''' XmlType namespace must stay equal to the service's. arsiv has no Specified partner, so
        ''' it is always written, as 0 when never set. It also reads as 0 when the element is
        ''' missing.
        ''' </summary>
        Private arsivField As Integer
        
        ''' <summary>
        ''' Every date and time field in this class is a plain string. No parsing or format check
        ''' happens here: the text is kept exactly as received, and callers must parse it themselves
        ''' and handle Nothing when the element is absent.
        ''' </summary>
        Private creationTimeField As String
        
        ''' <summary>
        ''' Backing text for currency. No list of allowed values is checked here, so whatever is
        ''' assigned is what the element carries. An empty string still produces an element, while
        ''' Nothing produces none.
        ''' </summary>
        Private currencyField As String
        
        ''' <summary>
        ''' Backing text for dokumanFormati. It is Nothing on a fresh instance and stays Nothing
        ''' after a read unless the reply contained a dokumanFormati element.
        ''' </summary>
        Private dokumanFormatiField As String
        
        ''' <summary>
        ''' Backing value for durum. Its Integer default of 0 reaches the XML only when
        ''' durumFieldSpecified is True, because the serializer checks the paired flag before
        ''' writing this element.
        ''' </summary>
        Private durumField As Integer
        
        ''' <summary>
        ''' When this flag is False the serializer leaves durum out of the XML entirely. After a
        ''' read it is True only if the element was present. A durum of 0 with this flag False means
        ''' the service sent no value, not a status of 0. To send durum, set both durum and this
        ''' flag.
        ''' </summary>
        Private durumFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text for duzenlenmeZamani, kept separate from creationTime and the other time strings.
        ''' Each is filled only from the element with its own name, so one being set says nothing
        ''' about the others.
        ''' </summary>
        Private duzenlenmeZamaniField As String
        
        ''' <summary>
        ''' epostaGonderimDurumu is 0 both when absent and when sent as 0. Check
        ''' epostaGonderimDurumuSpecified.
        ''' </summary>
        Private epostaGonderimDurumuField As Integer
        
        ''' <summary>
        ''' Paired with epostaGonderimDurumuField. A fresh instance has it False, so an object
        ''' nobody touched sends no epostaGonderimDurumu element even though the Integer holds 0.
        ''' </summary>
        Private epostaGonderimDurumuFieldSpecified As Boolean
        
        ''' <summary>
        ''' String properties left as Nothing are omitted from the XML rather than sent as empty
        ''' elements. The same holds for every string and object property in these types. An empty
        ''' string, by contrast, is written as an empty element.
        ''' </summary>
        Private erpKoduField As String
        
        ''' <summary>
        ''' faturaSiraNo reads as 0 both when sent as 0 and when absent. faturaSiraNoSpecified
        ''' separates the two cases.
        ''' </summary>
        Private faturaSiraNoField As Integer
        
        ''' <summary>
        ''' Flag for faturaSiraNoField. For example, setting faturaSiraNo to 42 while this stays
        ''' False sends a request with no faturaSiraNo element at all, and the 42 is silently
        ''' dropped.
        ''' </summary>
        Private faturaSiraNoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Time text for faturaZamani with no parsing. Characters such as less-than or ampersand
        ''' are escaped on write and unescaped on read, so the property sees the same characters the
        ''' service put in the element.
        ''' </summary>
        Private faturaZamaniField As String
        
        ''' <summary>
        ''' The property name is the element name. Spelling it any other way would stop the
        ''' serializer from matching the element, and the value would silently stay Nothing.
        ''' </summary>
        Private ilkKayitZmaniField As String
        
        ''' <summary>
        ''' indirildi is only trustworthy when indirildiSpecified is True. Otherwise the 0 is the
        ''' Integer default.
        ''' </summary>
        Private indirildiField As Integer
        
        ''' <summary>
        ''' Flag for indirildiField. The serializer sets it to True while reading a reply that
        ''' contains indirildi, and only then does the Integer hold a received value.
        ''' </summary>
        Private indirildiFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing text for invoiceId. It is a string, so leading zeros or letters survive a round
        ''' trip unchanged. Nothing here checks it for uniqueness or format.
        ''' </summary>
        Private invoiceIdField As String
        
        ''' <summary>
        ''' Backing text for invoiceTypeCode. Any string is accepted and sent, and no mapping to a
        ''' fixed set of codes happens in this class.
        ''' </summary>
        Private invoiceTypeCodeField As String
        
        ''' <summary>
        ''' Backing text for iptalEdenKullaniciKodu. It is independent of itirazEdenKullaniciKodu,
        ''' and each is read only from its own element.
        ''' </summary>
        Private iptalEdenKullaniciKoduField As String
        
        ''' <summary>
        ''' iptalKaynagi is 0 both when absent and when sent as 0. iptalKaynagiSpecified tells
        ''' which.
        ''' </summary>
        Private iptalKaynagiField As Integer
        
        ''' <summary>
        ''' Flag for iptalKaynagiField. After a read it is True only if iptalKaynagi appeared. When
        ''' sending, it must be set True by hand, because assigning iptalKaynagi does not change it.
        ''' </summary>
        Private iptalKaynagiFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text for iptalRaporTarihi. It is separate from raporTarihi, and setting one does not
        ''' affect what the other element carries.
        ''' </summary>
        Private iptalRaporTarihiField As String
        
        ''' <summary>
        ''' Cancellation time text, kept exactly as received. Parsing and handling Nothing when the
        ''' element is absent are left to the caller.
        ''' </summary>
        Private iptalTarihiField As String
        
        ''' <summary>
        ''' Kept separately from iptalTarihi as its own string element. Both are read and written
        ''' independently, and one being set says nothing about the other.
        ''' </summary>
        Private iptalTarihiExcelField As String
        
        ''' <summary>
        ''' Backing text for islemId. It is carried as plain text in both directions, with no
        ''' conversion or check.
        ''' </summary>
        Private islemIdField As String
        
        ''' <summary>
        ''' Backing text for issueDate. It is a string like the other date fields, so two values
        ''' compare as text, not as moments in time, unless the caller parses them first.
        ''' </summary>
        Private issueDateField As String
        
        ''' <summary>
        ''' Backing text for itirazEdenKullaniciKodu. It is Nothing unless set or read from an
        ''' element of exactly that name.
        ''' </summary>
        Private itirazEdenKullaniciKoduField As String
        
        ''' <summary>
        ''' itirazKaynagi is 0 both when absent and when sent as 0. itirazKaynagiSpecified tells
        ''' which.
        ''' </summary>
        Private itirazKaynagiField As Integer
        
        ''' <summary>
        ''' Flag for itirazKaynagiField. Copying a faturaDTO field by field without this flag loses
        ''' the difference between a received 0 and no value.
        ''' </summary>
        Private itirazKaynagiFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing text for itirazTarihi. No check ties it to itirazKaynagi or to the user code
        ''' field, and any combination of them can be sent.
        ''' </summary>
        Private itirazTarihiField As String
        
        ''' <summary>
        ''' Boolean defaults to False, so False means "not paper" only when kagitFaturaSpecified is
        ''' True. Otherwise the element was absent.
        ''' </summary>
        Private kagitFaturaField As Boolean
        
        ''' <summary>
        ''' Flag for kagitFaturaField. With it False, a request never carries kagitFatura, whether
        ''' the Boolean is True or False.
        ''' </summary>
        Private kagitFaturaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing text for kasa. It is written only when not Nothing, and an empty string still
        ''' produces an empty kasa element.
        ''' </summary>
        Private kasaField As String
        
        ''' <summary>
        ''' Like arsiv, kaynak has no Specified flag. It is always sent, as 0 if never assigned, and
        ''' a missing element cannot be told apart from 0.
        ''' </summary>
        Private kaynakField As Integer
        
        ''' <summary>
        ''' kepDurum, like the other Integer status fields with a Specified flag, is only meaningful
        ''' when its flag is True.
        ''' </summary>
        Private kepDurumField As Integer
        
        ''' <summary>
        ''' Flag for kepDurumField. The same pairing rule applies as for durum: the value is written
        ''' only when this flag is True.
        ''' </summary>
        Private kepDurumFieldSpecified As Boolean
        
        ''' <summary>
        ''' kolayFatura is 0 both when absent and when sent as 0. Check kolayFaturaSpecified.
        ''' </summary>
        Private kolayFaturaField As Integer
        
        ''' <summary>
        ''' Flag for kolayFaturaField. A fresh instance starts False, so kolayFatura is left out of
        ''' requests until this flag is set.
        ''' </summary>
        Private kolayFaturaFieldSpecified As Boolean
        
        ''' <summary>
        ''' okundu is only trustworthy when okunduSpecified is True. Otherwise the 0 is the Integer
        ''' default.
        ''' </summary>
        Private okunduField As Integer
        
        ''' <summary>
        ''' Flag for okunduField. After deserialization it is True exactly when an okundu element
        ''' was present in the reply.
        ''' </summary>
        Private okunduFieldSpecified As Boolean
        
        ''' <summary>
        ''' Decimal defaults to 0, so a payableAmount of 0 is only a real amount when
        ''' payableAmountSpecified is True.
        ''' </summary>
        Private payableAmountField As Decimal
        
        ''' <summary>
        ''' Flag for payableAmountField. Assigning payableAmount 150.75 without setting this flag
        ''' True sends no payableAmount element.
        ''' </summary>
        Private payableAmountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing text for profileId. It is sent as given, and nothing here checks it against
        ''' invoiceTypeCode or any other field.
        ''' </summary>
        Private profileIdField As String
        
        ''' <summary>
        ''' Backing text for raporTarihi, kept separate from iptalRaporTarihi, with the same
        ''' verbatim string handling.
        ''' </summary>
        Private raporTarihiField As String
        
        ''' <summary>
        ''' Backing text for receiverContact. It is independent of telNo and senderContact, and each
        ''' is filled from its own element only.
        ''' </summary>
        Private receiverContactField As String
        
        ''' <summary>
        ''' Backing text for receiverIdentifier. It is a string, so an identifier with leading zeros
        ''' such as 0012345 keeps them, which an Integer field would not.
        ''' </summary>
        Private receiverIdentifierField As String
        
        ''' <summary>
        ''' A separate element from receiverIdentifier, each filled only from its own element.
        ''' </summary>
        Private receiverIdentifierTxtField As String
        
        ''' <summary>
        ''' Backing text for receiverName. It is written as element text, with any markup characters
        ''' escaped rather than interpreted.
        ''' </summary>
        Private receiverNameField As String
        
        ''' <summary>
        ''' Backing text for senderContact. It is Nothing unless assigned or read from a
        ''' senderContact element.
        ''' </summary>
        Private senderContactField As String
        
        ''' <summary>
        ''' Backing text for senderName. No trimming or length limit is applied in this class.
        ''' </summary>
        Private senderNameField As String
        
        ''' <summary>
        ''' Backing text for sonGuncellemeZamani. It is kept verbatim like the other time strings,
        ''' so any ordering by this value needs parsing first.
        ''' </summary>
        Private sonGuncellemeZamaniField As String
        
        ''' <summary>
        ''' Backing text for sube. It is independent of tanimliSubeKod, and the two can hold
        ''' different values or one can be Nothing.
        ''' </summary>
        Private subeField As String
        
        ''' <summary>
        ''' A separate element from sube, each filled only from its own element.
        ''' </summary>
        Private tanimliSubeKodField As String
        
        ''' <summary>
        ''' Backing text for telNo. It is a string, so a leading plus sign or leading zeros stay
        ''' intact.
        ''' </summary>
        Private telNoField As String
        
        ''' <summary>
        ''' As with payableAmount, 0 here is ambiguous unless toplamTutarSpecified is checked.
        ''' </summary>
        Private toplamTutarField As Decimal
        
        ''' <summary>
        ''' Flag for toplamTutarField. It works the same way as payableAmountFieldSpecified, and
        ''' each Decimal has its own flag that must be set on its own.
        ''' </summary>
        Private toplamTutarFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept as a string, so no format check is applied to what the service returns or what is
        ''' sent.
        ''' </summary>
        Private uuidField As String
        
        ''' <summary>
        ''' As with payableAmount, 0 here is ambiguous unless vergilerToplamiSpecified is checked.
        ''' </summary>
        Private vergilerToplamiField As Decimal
        
        ''' <summary>
        ''' Flag for vergilerToplamiField. Setting it True with the Decimal untouched sends an
        ''' explicit 0 for vergilerToplami.
        ''' </summary>
        Private vergilerToplamiFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer with a Specified flag. After a read, the flag tells whether the service sent the
        ''' value at all, and only then is 0 a real value.
        ''' </summary>
        Private versiyonField As Integer
        
        ''' <summary>
        ''' Flag for versiyonField. It must be True on a request for versiyon to be included at all.
        ''' </summary>
        Private versiyonFieldSpecified As Boolean
        
        ''' <summary>
        ''' yazdirildi is only trustworthy when yazdirildiSpecified is True. Otherwise the 0 is the
        ''' Integer default.
        ''' </summary>
        Private yazdirildiField As Integer
        
        ''' <summary>
        ''' Flag for yazdirildiField. The serializer fills it during a read. On a write it decides
        ''' whether yazdirildi is emitted.
        ''' </summary>
        Private yazdirildiFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing text for yerelFaturaNo. It is kept apart from invoiceId, and each is read and
        ''' written independently.
        ''' </summary>
        Private yerelFaturaNoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arsiv() As Integer
            Get
                ' Returns the stored Integer as is. With no flag to consult, a caller cannot tell
                ' a received 0 from an absent element here.
                Return Me.arsivField
            End Get
            Set
                ' No range check is applied. Any Integer, negative ones included, is stored and
                ' later written, so -1 goes out as the text -1.
                Me.arsivField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property creationTime() As String
            Get
                ' Returns the reference as stored. An empty creationTime element in a reply gives
                ' an empty string, and an absent one gives Nothing.
                Return Me.creationTimeField
            End Get
            Set
                Me.creationTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dokumanFormati() As String
            Get
                Return Me.dokumanFormatiField
            End Get
            Set
                Me.dokumanFormatiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property durum() As Integer
            Get
                ' The value returned is only a received status when durumSpecified is True.
                ' Otherwise it is the Integer default of 0.
                Return Me.durumField
            End Get
            Set
                ' Assigning durum leaves durumSpecified unchanged. Setting durum to 5 alone still
                ' sends nothing, so callers must also set durumSpecified to True.
                Me.durumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property durumSpecified() As Boolean
            Get
                ' XmlIgnore keeps these flags out of the XML. The serializer pairs each flag with
                ' its value by the name pattern value name plus "Specified". Renaming either
                ' member without the other breaks the pairing, and the value would then be always
                ' sent or never sent.
                Return Me.durumFieldSpecified
            End Get
            Set
                ' Setting this to False on an object read from a reply makes a later serialization
                ' drop durum, even though a value was received and is still stored.
                Me.durumFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property duzenlenmeZamani() As String
            Get
                Return Me.duzenlenmeZamaniField
            End Get
            Set
                Me.duzenlenmeZamaniField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property epostaGonderimDurumu() As Integer
            Get
                ' Reply text that is not a whole number, such as 1.5 or abc, makes the entire
                ' reply fail to deserialize rather than leaving this at 0.
                Return Me.epostaGonderimDurumuField
            End Get
            Set
                Me.epostaGonderimDurumuField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property epostaGonderimDurumuSpecified() As Boolean
            Get
                ' True after a read only if the element was present. Code that builds a request
                ' must set it itself before epostaGonderimDurumu is sent.
                Return Me.epostaGonderimDurumuFieldSpecified
            End Get
            Set
                Me.epostaGonderimDurumuFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property erpKodu() As String
            Get
                Return Me.erpKoduField
            End Get
            Set
                Me.erpKoduField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property faturaSiraNo() As Integer
            Get
                ' Integer range limits apply when reading. Reply text of 2147483648 exceeds
                ' Integer and stops deserialization of the whole reply, not just this field.
                Return Me.faturaSiraNoField
            End Get
            Set
                ' Stores the number without touching faturaSiraNoSpecified, so a value assigned
                ' here reaches the XML only after that flag is also set.
                Me.faturaSiraNoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property faturaSiraNoSpecified() As Boolean
            Get
                ' Lets callers tell a real faturaSiraNo of 0 apart from one the service never
                ' sent.
                Return Me.faturaSiraNoFieldSpecified
            End Get
            Set
                Me.faturaSiraNoFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property faturaZamani() As String
            Get
                Return Me.faturaZamaniField
            End Get
            Set
                Me.faturaZamaniField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ilkKayitZmani() As String
            Get
                ' Filled only from an element spelled exactly ilkKayitZmani. Names in XML are case
                ' sensitive, so a differently cased element leaves this at Nothing.
                Return Me.ilkKayitZmaniField
            End Get
            Set
                Me.ilkKayitZmaniField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indirildi() As Integer
            Get
                ' Returns 0 both for a received 0 and for an absent element, so check
                ' indirildiSpecified first.
                Return Me.indirildiField
            End Get
            Set
                Me.indirildiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indirildiSpecified() As Boolean
            Get
                ' The serializer sets this during a read. Changing it afterwards affects only
                ' later serialization, not the stored indirildi value.
                Return Me.indirildiFieldSpecified
            End Get
            Set
                Me.indirildiFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property invoiceId() As String
            Get
                Return Me.invoiceIdField
            End Get
            Set
                Me.invoiceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property invoiceTypeCode() As String
            Get
                Return Me.invoiceTypeCodeField
            End Get
            Set
                Me.invoiceTypeCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property iptalEdenKullaniciKodu() As String
            Get
                Return Me.iptalEdenKullaniciKoduField
            End Get
            Set
                Me.iptalEdenKullaniciKoduField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property iptalKaynagi() As Integer
            Get
                ' Returns the stored Integer. Its meaning as a received value depends on
                ' iptalKaynagiSpecified.
                Return Me.iptalKaynagiField
            End Get
            Set
                Me.iptalKaynagiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property iptalKaynagiSpecified() As Boolean
            Get
                ' A False here together with a nonzero iptalKaynagi means the value was set in
                ' code but will not be sent.
                Return Me.iptalKaynagiFieldSpecified
            End Get
            Set
                Me.iptalKaynagiFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property iptalRaporTarihi() As String
            Get
                Return Me.iptalRaporTarihiField
            End Get
            Set
                Me.iptalRaporTarihiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property iptalTarihi() As String
            Get
                Return Me.iptalTarihiField
            End Get
            Set
                Me.iptalTarihiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property iptalTarihiExcel() As String
            Get
                ' Returned independently of iptalTarihi. Code that needs either value must read
                ' both properties.
                Return Me.iptalTarihiExcelField
            End Get
            Set
                Me.iptalTarihiExcelField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property islemId() As String
            Get
                Return Me.islemIdField
            End Get
            Set
                Me.islemIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property issueDate() As String
            Get
                Return Me.issueDateField
            End Get
            Set
                Me.issueDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property itirazEdenKullaniciKodu() As String
            Get
                Return Me.itirazEdenKullaniciKoduField
            End Get
            Set
                Me.itirazEdenKullaniciKoduField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property itirazKaynagi() As Integer
            Get
                ' Returns 0 when itirazKaynagi was absent, which is the same result as a received
                ' 0. itirazKaynagiSpecified decides which case applies.
                Return Me.itirazKaynagiField
            End Get
            Set
                Me.itirazKaynagiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property itirazKaynagiSpecified() As Boolean
            Get
                Return Me.itirazKaynagiFieldSpecified
            End Get
            Set
                Me.itirazKaynagiFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property itirazTarihi() As String
            Get
                Return Me.itirazTarihiField
            End Get
            Set
                Me.itirazTarihiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kagitFatura() As Boolean
            Get
                ' Boolean reading accepts true, false, 1 and 0. Any other text, such as yes, makes
                ' the whole reply fail to deserialize. Writing produces true or false.
                Return Me.kagitFaturaField
            End Get
            Set
                ' Setting False while kagitFaturaSpecified is True sends an explicit false
                ' element. With the flag False, nothing is sent whatever the value.
                Me.kagitFaturaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property kagitFaturaSpecified() As Boolean
            Get
                ' This flag is the only way to tell an absent kagitFatura from an explicit false,
                ' since both leave the Boolean False.
                Return Me.kagitFaturaFieldSpecified
            End Get
            Set
                Me.kagitFaturaFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kasa() As String
            Get
                Return Me.kasaField
            End Get
            Set
                Me.kasaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kaynak() As Integer
            Get
                ' kaynak has no paired flag, so a reply lacking it and a reply sending 0 give the
                ' same result here.
                Return Me.kaynakField
            End Get
            Set
                ' Whatever is stored goes out as kaynak on the next write, including an unassigned
                ' 0.
                Me.kaynakField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kepDurum() As Integer
            Get
                ' Meaningful only with kepDurumSpecified True. Otherwise this is the Integer
                ' default.
                Return Me.kepDurumField
            End Get
            Set
                Me.kepDurumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property kepDurumSpecified() As Boolean
            Get
                Return Me.kepDurumFieldSpecified
            End Get
            Set
                Me.kepDurumFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property kolayFatura() As Integer
            Get
                ' Returns 0 when absent. kolayFaturaSpecified separates that case from a received
                ' 0.
                Return Me.kolayFaturaField
            End Get
            Set
                Me.kolayFaturaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property kolayFaturaSpecified() As Boolean
            Get
                Return Me.kolayFaturaFieldSpecified
            End Get
            Set
                Me.kolayFaturaFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property okundu() As Integer
            Get
                ' Returns 0 when absent. okunduSpecified separates that case from a received 0.
                Return Me.okunduField
            End Get
            Set
                Me.okunduField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property okunduSpecified() As Boolean
            Get
                Return Me.okunduFieldSpecified
            End Get
            Set
                Me.okunduFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property payableAmount() As Decimal
            Get
                ' The Decimal keeps its scale. Reply text of 100.50 reads back with two decimals
                ' and is written out again as 100.50. Text using a comma as decimal separator,
                ' such as 100,50, fails the read, because parsing uses the invariant format.
                Return Me.payableAmountField
            End Get
            Set
                ' Stores the amount only. payableAmountSpecified must be set True separately
                ' before it is sent.
                Me.payableAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property payableAmountSpecified() As Boolean
            Get
                ' False after reading a reply without payableAmount. In that case the 0 in
                ' payableAmount is not a received amount.
                Return Me.payableAmountFieldSpecified
            End Get
            Set
                Me.payableAmountFieldSpecified = value
            End Set
        End Property
        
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property raporTarihi() As String
            Get
                Return Me.raporTarihiField
            End Get
            Set
                Me.raporTarihiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property receiverContact() As String
            Get
                Return Me.receiverContactField
            End Get
            Set
                Me.receiverContactField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property receiverIdentifier() As String
            Get
                ' Returned independently of receiverIdentifierTxt. Code that needs either value
                ' must read both properties.
                Return Me.receiverIdentifierField
            End Get
            Set
                Me.receiverIdentifierField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property receiverIdentifierTxt() As String
            Get
                ' Filled only from a receiverIdentifierTxt element. It stays Nothing when the
                ' reply carries just receiverIdentifier.
                Return Me.receiverIdentifierTxtField
            End Get
            Set
                Me.receiverIdentifierTxtField = value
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
        Public Property sonGuncellemeZamani() As String
            Get
                Return Me.sonGuncellemeZamaniField
            End Get
            Set
                Me.sonGuncellemeZamaniField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sube() As String
            Get
                ' Returned independently of tanimliSubeKod. The two are never filled from each
                ' other.
                Return Me.subeField
            End Get
            Set
                Me.subeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tanimliSubeKod() As String
            Get
                ' Nothing unless the reply had a tanimliSubeKod element, even if sube was filled.
                Return Me.tanimliSubeKodField
            End Get
            Set
                Me.tanimliSubeKodField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property telNo() As String
            Get
                Return Me.telNoField
            End Get
            Set
                Me.telNoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property toplamTutar() As Decimal
            Get
                ' Decimal parsing works as for payableAmount. A value such as 1234.5 is read in
                ' invariant format, and its scale is kept when written back.
                Return Me.toplamTutarField
            End Get
            Set
                Me.toplamTutarField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property toplamTutarSpecified() As Boolean
            Get
                ' With this False, toplamTutar stays out of the request even when it holds a
                ' nonzero amount.
                Return Me.toplamTutarFieldSpecified
            End Get
            Set
                Me.toplamTutarFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property uuid() As String
            Get
                ' Returns the uuid text as received. Hyphens, braces and letter case are kept
                ' exactly as the service sent them.
                Return Me.uuidField
            End Get
            Set
                Me.uuidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property vergilerToplami() As Decimal
            Get
                ' Returns 0 for an absent element as well as for a received 0, so check
                ' vergilerToplamiSpecified.
                Return Me.vergilerToplamiField
            End Get
            Set
                Me.vergilerToplamiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vergilerToplamiSpecified() As Boolean
            Get
                ' Set True by the serializer only when vergilerToplami was in the reply.
                Return Me.vergilerToplamiFieldSpecified
            End Get
            Set
                Me.vergilerToplamiFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property versiyon() As Integer
            Get
                ' Returns the stored Integer. It is meaningful as a received value only when
                ' versiyonSpecified is True.
                Return Me.versiyonField
            End Get
            Set
                Me.versiyonField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property versiyonSpecified() As Boolean
            Get
                ' Set this True when sending, or the versiyon element is left out of the request.
                Return Me.versiyonFieldSpecified
            End Get
            Set
                Me.versiyonFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yazdirildi() As Integer
            Get
                ' Returns 0 when absent. yazdirildiSpecified separates that case from a received
                ' 0.
                Return Me.yazdirildiField
            End Get
            Set
                Me.yazdirildiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property yazdirildiSpecified() As Boolean
            Get
                ' The serializer fills this during a read. It decides whether yazdirildi is
                ' written on the next serialization.
                Return Me.yazdirildiFieldSpecified
            End Get
            Set
                Me.yazdirildiFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yerelFaturaNo() As String
            Get
                ' Returns the text as received, or Nothing when the element was absent.
                Return Me.yerelFaturaNoField
            End Get
            Set
                ' Stores the reference without copying or checking it. An empty string here still
                ' produces an empty yerelFaturaNo element.
                Me.yerelFaturaNoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class faturaListeSorgulaCount
        
        ''' <summary>
        ''' Request body for the count query, carrying a single string input. If input is Nothing
        ''' the request element is sent with no child.
        ''' </summary>
        Private inputField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property input() As String
            Get
                ' The single input string is the whole payload of this request. With it Nothing,
                ' the request element has no child.
                Return Me.inputField
            End Get
            Set
                ' Stores any text as is. The request type carries no other field that could check
                ' it.
                Me.inputField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class raporBolumListesiSorgula
        
        ''' <summary>
        ''' Request body carrying a single donem string. If it is Nothing the request goes out with
        ''' no donem element.
        ''' </summary>
        Private donemField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property donem() As String
            Get
                ' Returns the period text exactly as set. No format is imposed here.
                Return Me.donemField
            End Get
            Set
                Me.donemField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class topluFaturaPaketSorgula
        
        ''' <summary>
        ''' Request body carrying one input string. If it is Nothing the input element is omitted.
        ''' </summary>
        Private inputField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property input() As String
            Get
                ' Returns the input text as set, or Nothing, in which case the element is left
                ' out.
                Return Me.inputField
            End Get
            Set
                Me.inputField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class yapilandirmaAyarlariAlResponse
        
        ''' <summary>
        ''' The property is bracketed because Return is a Visual Basic keyword. The element is still
        ''' named return. It is Nothing when the reply carries no such element, so check it before
        ''' reading its members.
        ''' </summary>
        Private returnField As earsivServiceResult
        
        ''' <summary>
        ''' Nothing when the reply has no outputYapilandirma element. Otherwise it holds the text
        ''' exactly as sent.
        ''' </summary>
        Private outputYapilandirmaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As earsivServiceResult
            Get
                ' Check for Nothing before reading members of the result. A reply without a return
                ' element leaves this unset.
                Return Me.returnField
            End Get
            Set
                ' Lets a caller or test build a response object directly, with no service reply
                ' involved.
                Me.returnField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property outputYapilandirma() As String
            Get
                ' Nothing when outputYapilandirma was absent. It is read independently of return,
                ' so either can be present without the other.
                Return Me.outputYapilandirmaField
            End Get
            Set
                Me.outputYapilandirmaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class yapilandirmaAyarlariAl
        
        ''' <summary>
        ''' Request body carrying one input string. If it is Nothing the input element is omitted.
        ''' </summary>
        Private inputField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property input() As String
            Get
                ' The request carries just this one input string. Nothing omits the element.
                Return Me.inputField
            End Get
            Set
                Me.inputField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class smsGonderResponse
        
        ''' <summary>
        ''' Nothing if the reply omits the return element.
        ''' </summary>
        Private returnField As earsivServiceResult
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As earsivServiceResult
            Get
                ' Nothing if the reply had no return element. Read members of the result only
                ' after checking it.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class smsGonder
        
        ''' <summary>
        ''' Request body for the SMS call. Only tanimliTelefonNoyaGonder is sure to appear in the
        ''' XML; the two strings appear only when not Nothing.
        ''' </summary>
        Private inputField As String
        
        ''' <summary>
        ''' Left as Nothing, this element is omitted from the request rather than sent empty.
        ''' </summary>
        Private ilaveTelefonNoField As String
        
        ''' <summary>
        ''' Integer with no Specified flag, so it is always sent. A request built without setting it
        ''' goes out with 0.
        ''' </summary>
        Private tanimliTelefonNoyaGonderField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property input() As String
            Get
                ' Returns the input text. It is written only when not Nothing.
                Return Me.inputField
            End Get
            Set
                Me.inputField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ilaveTelefonNo() As String
            Get
                ' Returns the extra phone number text exactly as set, with no format check.
                Return Me.ilaveTelefonNoField
            End Get
            Set
                Me.ilaveTelefonNoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tanimliTelefonNoyaGonder() As Integer
            Get
                ' Returns the stored Integer. An unset value reads as 0 and is sent as 0.
                Return Me.tanimliTelefonNoyaGonderField
            End Get
            Set
                ' Any Integer is accepted. Because there is no paired flag, even 0 is written into
                ' the request.
                Me.tanimliTelefonNoyaGonderField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class topluFaturaPaketOnaylaResponse
        
        ''' <summary>
        ''' Nothing if the reply omits the return element.
        ''' </summary>
        Private returnField As earsivServiceResult
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As earsivServiceResult
            Get
                ' Nothing when the reply had no return element. Check it before using the result.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class topluFaturaPaketOnayla
        
        ''' <summary>
        ''' Request body carrying one input string. If it is Nothing the input element is omitted.
        ''' </summary>
        Private inputField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property input() As String
            Get
                ' The request carries only this input string, written when not Nothing.
                Return Me.inputField
            End Get
            Set
                Me.inputField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class raporDurumSorgulaResponse
        
        ''' <summary>
        ''' Nothing if the reply omits the return element.
        ''' </summary>
        Private returnField As earsivServiceResult
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As earsivServiceResult
            Get
                ' Check for Nothing first. A reply lacking return leaves this unset.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class raporDurumSorgula
        
        ''' <summary>
        ''' Request body carrying a single donem string. If it is Nothing the request goes out with
        ''' no donem element.
        ''' </summary>
        Private donemField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property donem() As String
            Get
                ' Returns the period text exactly as set. Nothing means the request carries no
                ' donem element.
                Return Me.donemField
            End Get
            Set
                Me.donemField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class faturaOnizleme
        
        ''' <summary>
        ''' Request body for the preview call. It carries a string input and a belge value, each
        ''' written only when not Nothing.
        ''' </summary>
        Private inputField As String
        
        ''' <summary>
        ''' Left as Nothing, the fatura element is omitted, and the request then carries only input.
        ''' </summary>
        Private faturaField As belge
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property input() As String
            Get
                ' Written before fatura only if not Nothing. Both parts of this request are
                ' optional.
                Return Me.inputField
            End Get
            Set
                Me.inputField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property fatura() As belge
            Get
                ' Returns the stored belge reference as is. It is not copied, so changes to the
                ' object returned are seen through this property.
                Return Me.faturaField
            End Get
            Set
                ' Stores the reference. Assigning Nothing removes the fatura element from the next
                ' request.
                Me.faturaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class kontorBilgisiGetirResponse
        
        ''' <summary>
        ''' Nothing if the reply omits the return element.
        ''' </summary>
        Private returnField As earsivServiceResult
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As earsivServiceResult
            Get
                ' Nothing when the reply omits return. Check it before reading the result.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class kontorBilgisiGetir
        
        ''' <summary>
        ''' Request body for the credit balance query. All three parameters are strings, and any
        ''' left as Nothing is omitted rather than sent empty.
        ''' </summary>
        Private vknTcknField As String
        
        ''' <summary>
        ''' Backing text for kontorTipi. It is written only when not Nothing, independently of the
        ''' other two parameters.
        ''' </summary>
        Private kontorTipiField As String
        
        ''' <summary>
        ''' Backing text for kontorBirimi. It is written only when not Nothing, with no check
        ''' against kontorTipi.
        ''' </summary>
        Private kontorBirimiField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property vknTckn() As String
            Get
                ' Returns the identifier text exactly as set. Leading zeros survive because it is
                ' a string.
                Return Me.vknTcknField
            End Get
            Set
                Me.vknTcknField = value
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
        Public Property kontorBirimi() As String
            Get
                Return Me.kontorBirimiField
            End Get
            Set
                Me.kontorBirimiField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class faturaTaslaktanOlustur
        
        ''' <summary>
        ''' Request body carrying one input string. If it is Nothing the input element is omitted.
        ''' </summary>
        Private inputField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property input() As String
            Get
                ' The request carries only this input string. Nothing leaves the element out.
                Return Me.inputField
            End Get
            Set
                Me.inputField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class faturaItirazKaldirResponse
        
        ''' <summary>
        ''' Nothing if the reply omits the return element.
        ''' </summary>
        Private returnField As earsivServiceResult
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As earsivServiceResult
            Get
                ' Nothing when the reply omits return. Check it before reading the result.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Partial Public Class faturaItirazKaldir
        
        ''' <summary>
        ''' Request body carrying one input string. If it is Nothing the input element is omitted.
        ''' </summary>
        Private inputField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property input() As String
            Get
                ' Returns the input text, or Nothing, in which case the request goes out with no
                ' input element.
                Return Me.inputField
            End Get
            Set
                Me.inputField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This declaration gives the class no members, so as declared here it serializes to an element
    ''' with no children. It keeps the service namespace so the serializer can name the type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class ePostaGonder
    End Class
    
    ''' <summary>
    ''' No members are declared here. When a reply is read into this type, elements it has no member
    ''' for are skipped rather than stored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class ePostaGonderResponse
    End Class
    
    ''' <summary>
    ''' An empty body, so an instance written by the serializer is just an element in the service
    ''' namespace with no child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class efaturaKullanicisiKontrol
    End Class
    
    ''' <summary>
    ''' With no members in this declaration, reading a reply into it keeps no data from the reply's
    ''' child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class efaturaKullanicisiKontrolResponse
    End Class
    
    ''' <summary>
    ''' No members are declared, so any data for this call has to come from members outside this
    ''' declaration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaIptalEt
    End Class
    
    ''' <summary>
    ''' An empty response type here. The namespace attribute must still match the service's for a
    ''' reply element to bind to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaIptalEtResponse
    End Class
    
    ''' <summary>
    ''' An empty body. Serializable lets instances pass through binary or runtime serialization even
    ''' though they carry no state here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaIptaliKaldir
    End Class
    
    ''' <summary>
    ''' No members are declared. A reply bound to this type yields an object whose only content is
    ''' its existence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaIptaliKaldirResponse
    End Class
    
    ''' <summary>
    ''' An empty declaration. Renaming the class changes the type name the serializer uses unless an
    ''' explicit TypeName is given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaListeSorgula
    End Class
    
    ''' <summary>
    ''' No members here, so child elements of a reply read into it are ignored rather than failing
    ''' the read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaListeSorgulaResponse
    End Class
    
    ''' <summary>
    ''' An empty request type in the service namespace. Serializing it produces an element with no
    ''' parameters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaNoUret
    End Class
    
    ''' <summary>
    ''' No members are declared. Instances carry no data of their own from this declaration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaSorgulaExt
    End Class
    
    ''' <summary>
    ''' An empty body. DebuggerStepThrough makes the debugger step over its code instead of stopping
    ''' inside it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaTaslakOlustur
    End Class
    
    ''' <summary>
    ''' An empty response type. Any result data the service sends under its element is not kept by
    ''' this declaration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaTaslakOlusturResponse
    End Class
    
    ''' <summary>
    ''' No members here. The XmlType namespace is the only serialization detail fixed for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaTaslakSil
    End Class
    
    ''' <summary>
    ''' An empty response type. Reading a reply into it keeps nothing from the reply's child
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaTaslakSilResponse
    End Class
    
    ''' <summary>
    ''' An empty request type. Serializing it emits just its element, in the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaTaslakSorgula
    End Class
    
    ''' <summary>
    ''' No members are declared, so a reply bound to this type keeps none of the listed data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaTaslakSorgulaResponse
    End Class
    
    ''' <summary>
    ''' An empty body. DesignerCategory code makes the IDE open it in the code editor rather than a
    ''' designer surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaZipiAl
    End Class
    
    ''' <summary>
    ''' No members here, so a reply's content under this type is skipped during reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class faturaZipiAlResponse
    End Class
    
    ''' <summary>
    ''' An empty request type, serialized as an element with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class okcRaporOlusturGonder
    End Class
    
    ''' <summary>
    ''' An empty response type. Unknown child elements in the reply are ignored, not stored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class okcRaporOlusturGonderResponse
    End Class
    
    ''' <summary>
    ''' No members are declared. Its element carries no parameters when written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class raporBolumAl
    End Class
    
    ''' <summary>
    ''' An empty request type in the service namespace, with no fields to fill.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class raporBolumBilgisiAl
    End Class
    
    ''' <summary>
    ''' An empty body, so a reply bound here keeps none of its child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class raporBolumBilgisiAlResponse
    End Class
    
    ''' <summary>
    ''' No members are declared, unlike faturaDTO, which carries the full invoice record. This type
    ''' as written holds no record fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class raporBolumDTO
    End Class
    
    ''' <summary>
    ''' An empty request type, serialized without any parameter elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class raporBolumListesiDetayliSorgula
    End Class
    
    ''' <summary>
    ''' An empty response type. Reply content under it is not kept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class raporBolumListesiDetayliSorgulaResponse
    End Class
    
    ''' <summary>
    ''' No members here, so nothing from this declaration reaches the request element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class raporBolumListesiSorgulaWithInput
    End Class
    
    ''' <summary>
    ''' An empty request type, serialized as an element with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class raporBolumleriOlustur
    End Class
    
    ''' <summary>
    ''' An empty response type. Child elements in the reply are skipped when it is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class raporBolumleriOlusturResponse
    End Class
    
    ''' <summary>
    ''' No members are declared. Instances serialize to a bare element in the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class raporGonder
    End Class
    
    ''' <summary>
    ''' An empty response type. Reading a reply into it keeps no data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class raporGonderResponse
    End Class
    
    ''' <summary>
    ''' An empty request type. Its element is written with no child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class rapordaFaturaSorgula
    End Class
    
    ''' <summary>
    ''' An empty response type, so reply content bound to it is ignored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class rapordaFaturaSorgulaResponse
    End Class
    
    ''' <summary>
    ''' No members here. A request built from it carries no parameters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class smsDurumSorgula
    End Class
    
    ''' <summary>
    ''' An empty response type. Any status data in the reply is not kept by this declaration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class smsDurumSorgulaResponse
    End Class
    
    ''' <summary>
    ''' An empty body. Unlike the response types above with a return property, this declaration
    ''' keeps no output text of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://service.earsiv.uut.cs.com.tr/")>  _
    Public Class stringOutputWrapper
    End Class
    
End Namespace
