' Acts as a client for a SOAP web service sent over HTTP. The class derives from
' SoapHttpClientProtocol, so XmlSerializer writes its requests and reads its responses, and the
' XmlInclude list on the class tells that serializer about each listed request and response type.
' The constructor takes the endpoint address from the application's settings and decides whether
' default credentials are used. The shadowed Url and UseDefaultCredentials properties then keep
' that decision consistent through one shared flag. Per-operation SendOrPostCallback fields and
' completion events support the event-based asynchronous calls, and Option Strict Off permits
' implicit narrowing conversions and late binding throughout the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace tr.com.efinans.earsivconnector
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="EarsivWebServicePortBinding", [Namespace]:="http://service.csap.cs.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaSorgula)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaOlusturExt)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(topluFaturaPaketDosyasiSorgula)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raporBolumRaporNoGuncelleImzalaResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raporBolumRaporNoGuncelleImzala)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaListeSorgulaCountResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaListeSorgulaCount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raporBolumListesiSorgula)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(topluFaturaPaketSorgula)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(yapilandirmaAyarlariAlResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(yapilandirmaAyarlariAl)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(smsGonderResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(smsGonder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(topluFaturaPaketOnaylaResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(topluFaturaPaketOnayla)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raporDurumSorgulaResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raporDurumSorgula)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaOnizleme)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(kontorBilgisiGetirResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(kontorBilgisiGetir)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaTaslaktanOlustur)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaItirazKaldirResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaItirazKaldir)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raporBolumListesiSorgulaWithInput)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(okcRaporOlusturGonderResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(okcRaporOlusturGonder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaTaslakSorgulaResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaTaslakSorgula)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaListeSorgulaResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaListeSorgula)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raporBolumBilgisiAlResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raporBolumBilgisiAl)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raporGonderResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raporGonder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(efaturaKullanicisiKontrolResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(efaturaKullanicisiKontrol)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaIptaliKaldirResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaIptaliKaldir)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raporBolumListesiDetayliSorgulaResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raporBolumListesiDetayliSorgula)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(smsDurumSorgulaResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(smsDurumSorgula)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaIptalEtResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaIptalEt)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaTaslakSilResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaTaslakSil)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaZipiAlResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaZipiAl)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raporBolumleriOlusturResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raporBolumleriOlustur)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaTaslakOlusturResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaTaslakOlustur)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaSorgulaExt)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(stringOutputWrapper)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaNoUret)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ePostaGonderResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ePostaGonder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(rapordaFaturaSorgulaResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(rapordaFaturaSorgula)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raporBolumAl)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raporBolumSilResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raporBolumSil)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaListeSorgulaPortalResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaListeSorgulaPortal)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaTaslakOnizlemeResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaTaslakOnizleme)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(serviceReturnType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(eFaturaKayitliKullaniciListele)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(servisSaglayicidanEpostaDurumSorgula)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(doubleStringOutputWrapper)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ePostaDurumSorgula)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaItirazEtResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaItirazEt)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(efaturaKullanicisiResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(efaturaKullanicisi)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faturaOlustur)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(aliciEpostaEkleSilGuncelleResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(aliciEpostaEkleSilGuncelle)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(topluFaturaPaketDosyaGonderResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(topluFaturaPaketDosyaGonder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(belgeOutputWrapper)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(okcRaporBolumAl)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(okcRaporKaydetResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(okcRaporKaydet))>  _
    Partial Public Class EarsivWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each field from here down to faturaZipiAlOperationCompleted is a SendOrPostCallback
        ''' delegate for one operation. In the event-based asynchronous pattern such a delegate is
        ''' posted to the caller's SynchronizationContext, so the matching Completed event is raised
        ''' on that context, for example the UI thread of a forms application, rather than on a
        ''' worker thread.
        ''' </summary>
        Private faturaItirazEtOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaItirazKaldirOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaListeSorgulaCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaNoUretOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaOlusturOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaOlusturExtOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaSorgulaExtOperationCompleted As System.Threading.SendOrPostCallback
        
        Private aliciEpostaEkleSilGuncelleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ePostaGonderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaIptalEtOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaIptaliKaldirOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ePostaDurumSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private servisSaglayicidanEpostaDurumSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private raporDurumSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private raporBolumListesiSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private raporBolumListesiSorgulaWithInputOperationCompleted As System.Threading.SendOrPostCallback
        
        Private raporBolumListesiDetayliSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private raporGonderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private raporBolumleriOlusturOperationCompleted As System.Threading.SendOrPostCallback
        
        Private raporBolumAlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private raporBolumSilOperationCompleted As System.Threading.SendOrPostCallback
        
        Private raporBolumBilgisiAlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private topluFaturaPaketDosyaGonderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private topluFaturaPaketDosyasiSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private topluFaturaPaketSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private topluFaturaPaketOnaylaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private kontorBilgisiGetirOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaOnizlemeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private efaturaKullanicisiOperationCompleted As System.Threading.SendOrPostCallback
        
        Private efaturaKullanicisiKontrolOperationCompleted As System.Threading.SendOrPostCallback
        
        Private eFaturaKayitliKullaniciListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaListeSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaListeSorgulaPortalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private smsDurumSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private smsGonderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private raporBolumRaporNoGuncelleImzalaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private rapordaFaturaSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private yapilandirmaAyarlariAlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaTaslakOlusturOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaTaslaktanOlusturOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaTaslakSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaTaslakSilOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaTaslakOnizlemeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private okcRaporKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private okcRaporOlusturGonderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private okcRaporBolumAlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaZipiAlOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True means the caller chose UseDefaultCredentials, or the starting address was not
        ''' local. False means default credentials were switched on automatically because the
        ''' address was a local file-system service. Only while it is False does the Url setter turn
        ''' default credentials off again when the address moves to a non-local one.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Order in the constructor matters: the base constructor runs first, then the address is
        ''' set, then the credential decision is made from that address.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The endpoint address comes from the application's settings. Assigning through Me.Url
            ' runs the shadowed setter below while useDefaultCredentialsSetExplicitly still holds
            ' its default False.
            Me.Url = Global.WinnerToQnbEfinans.My.MySettings.Default.WinnerToQnbEfinans_tr_com_efinans_earsivconnector_EarsivWebService
            ' IsLocalFileSystemWebService, inherited from the base protocol class, reports whether
            ' the address is a local file-system web service. Only for such an address are default
            ' credentials switched on without the caller asking.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowed property sets the flag to True as a side effect,
                ' which is why the next line must come after it. Swapping the two lines would
                ' leave the flag True, and the Url setter would then never undo this automatic
                ' choice.
                Me.UseDefaultCredentials = true
                ' Marks the credential choice as automatic so that a later move to a remote
                ' address can reverse it.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any non-local address the current credential setting counts as explicit, so
                ' later Url changes never alter it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base Url so that assignments through this class run the credential
        ''' check. Code that holds the object as a base-class reference calls the base property
        ''' directly and skips that check, because Shadows does not override.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the old address was local, credentials were set
                ' automatically, and the new address is not local. For example, if the object is
                ' built with a local address and Url is then set to a remote server, default
                ' credentials turn off. If the caller had assigned UseDefaultCredentials = True in
                ' between, they stay on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase directly, not Me.UseDefaultCredentials, so the flag stays
                    ' False and the choice is still treated as automatic.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The address is replaced only after the check, because the condition above reads
                ' the old value from MyBase.Url. Assigning first would compare the new address
                ' with itself.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that every assignment made through this class is recorded
        ''' as the caller's own choice.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any assignment marks the choice as explicit, even one of the value already in
                ' effect. After that, the Url setter leaves credentials alone for the life of the
                ' object.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised when an asynchronous faturaItirazEt call finishes. Its handler delegate type
        ''' carries that operation's result, error and cancellation state to subscribers.
        ''' </summary>
        Public Event faturaItirazEtCompleted As faturaItirazEtCompletedEventHandler
        
        ''' <summary>
        ''' Raised when an asynchronous faturaItirazKaldir call finishes, on the context captured
        ''' through its SendOrPostCallback field.
        ''' </summary>
        Public Event faturaItirazKaldirCompleted As faturaItirazKaldirCompletedEventHandler
        
        ''' <summary>
        ''' Raised when an asynchronous faturaListeSorgulaCount call finishes. Subscribers must
        ''' attach before starting the call, or the completion goes unreported.
        ''' </summary>
        Public Event faturaListeSorgulaCountCompleted As faturaListeSorgulaCountCompletedEventHandler
        
    End Class
    
End Namespace
