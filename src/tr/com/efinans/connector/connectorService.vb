' Wraps a SOAP web service as a client class that sends its calls as SOAP over HTTP, because
' connectorService inherits SoapHttpClientProtocol and is bound to the ConnectorServicePortBinding
' binding. The constructor reads the endpoint address from the application settings and uses it to
' pick the starting credential mode. The shadowed Url and UseDefaultCredentials properties share
' one private flag that records whether the credential mode was chosen directly. Because of that
' flag, a later change of Url turns default credentials off only when the constructor turned them
' on itself. Remote operations appear as SendOrPostCallback fields and public Completed events
' named after them, the shapes used for event-based asynchronous calls.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace tr.com.efinans.connector
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ConnectorServicePortBinding", [Namespace]:="http://service.csap.cs.com/")>  _
    Partial Public Class connectorService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each OperationCompleted field is declared without a value, so it holds Nothing until
        ''' assigned. SendOrPostCallback is the delegate shape that SynchronizationContext.Post and
        ''' AsyncOperation.PostOperationCompleted accept, which lets a completion run on the
        ''' caller's synchronization context instead of the network thread.
        ''' </summary>
        Private gelenBelgeDurumSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gelenBelgeleriListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private yereleAktarilacakBelgeleriAlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gidenBelgeleriIndirOperationCompleted As System.Threading.SendOrPostCallback
        
        Private efaturaKullaniciBilgisiOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gelenBelgeleriAlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gelenBelgeXmlleriniAlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private efaturaKullanicisiOperationCompleted As System.Threading.SendOrPostCallback
        
        Private eFaturaKayitliKullaniciListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gelenBelgeleriIndirOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like its neighbours, this callback is tied to its operation only by its name prefix.
        ''' Renaming an operation means renaming the field, the matching Completed event and its
        ''' handler type together.
        ''' </summary>
        Private belgeGonderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gidenBelgeDurumSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaTarihcesiSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private irsaliyeTarihcesiSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gelenBelgeEkleriAlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gidenBelgeEkleriAlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private kayitliKullaniciListeleExtendedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private kayitliKullaniciListeleExtendedVknTcknOperationCompleted As System.Threading.SendOrPostCallback
        
        Private kayitliKullaniciListeleExtendedTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private checkDateValidControlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gidenBelgeleriListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaNoUretOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gidenBelgeleriListelePortalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cokluGidenBelgeDurumSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gidenBelgeDurumSorgulaExtOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gidenBelgeDurumSorgulaPortalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gidenBelgeDurumSorgulaEttnOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gidenBelgeDurumSorgulaBelgeNoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gidenBelgeDurumSorgulaYerelBelgeNoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gelenBelgeDurumSorgulaExtOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gelenBelgeleriListeleExtOperationCompleted As System.Threading.SendOrPostCallback
        
        Private yereleAktarilacakBelgeleriAlExtOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gelenBelgeleriAlExtOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gelenBelgeleriAlExt2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private belgeGonderExtOperationCompleted As System.Threading.SendOrPostCallback
        
        Private belgeGonderWithValidateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private belgeGonderExtWithValidateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private eIrsaliyeKullanicisiOperationCompleted As System.Threading.SendOrPostCallback
        
        Private eIrsaliyeKayitliKullaniciListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gelenBelgeXmlleriniAlExtOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gelenBelgeleriIndirExtOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gidenBelgeleriIndirPortalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private efaturaKullaniciListesiOperationCompleted As System.Threading.SendOrPostCallback
        
        Private belgelerAlindiOperationCompleted As System.Threading.SendOrPostCallback
        
        Private belgeleriTekrarGonderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private belgeleriTekrarGonderBelgeOidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private belgeleriTekrarGonderYerelBelgeNoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gidenBelgeleriIndirEttnOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gelenFaturalariArsiveKaldirOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gidenFaturalariArsiveKaldirOperationCompleted As System.Threading.SendOrPostCallback
        
        Private kontorBilgisiGetirOperationCompleted As System.Threading.SendOrPostCallback
        
        Private temelKontrollerIleBelgeGonderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private csXmlOnizlemeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private csXmlToUblOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ublOnizlemeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private erpBilgileriBelirleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gelenTasinanBelgeleriIndirOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gidenTasinanBelgeleriIndirOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gelenIrsaliyeleriArsiveKaldirOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gidenIrsaliyeleriArsiveKaldirOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gidenBelgeTutarBilgileriSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gelenBelgeTutarBilgileriSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private faturaMailGonderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private irsaliyeMailGonderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private yolcuBeraberFaturaIptalEtOperationCompleted As System.Threading.SendOrPostCallback
        
        Private belgelerAlindiEntegrasyonSiparisNoGuncelleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gelenStandartRapolariAlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gelenTamamlananRapolariAlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private wsKullanicisiKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private urunSablonlariniAlOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the last callback field. It follows the same pattern as the fields above and is
        ''' also Nothing until something assigns it.
        ''' </summary>
        Private faturaKepIleIadeEdildiOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether the credential mode was chosen directly rather than set by the
        ''' constructor for a local-file URL. It is False only after the constructor's local branch
        ''' and becomes True on any write through the shadowed UseDefaultCredentials property. The
        ''' Url setter reads it to decide whether it may switch default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Builds the client with its endpoint taken from application settings. The URL is assigned
        ''' through the shadowed Url property, but in a new instance the flag is still False and the
        ''' base URL is empty, so the first assignment only stores the address. Credential handling
        ''' is decided once here from that address.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The address comes from the settings entry for this service, so changing the
            ' configured value redirects every new instance without recompiling. Callers can still
            ' assign Url afterwards.
            Me.Url = Global.WinnerToQnbEfinans.My.MySettings.Default.WinnerToQnbEfinans_tr_com_efinans_connector_connectorService
            ' The outcome for this URL, as reported by IsLocalFileSystemWebService, sets the
            ' starting credential mode and whether that mode counts as an explicit choice.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed UseDefaultCredentials setter, which also sets the
                ' flag to True. The next line must therefore come after it to put the flag back to
                ' False; swapping the two lines would leave the flag True and stop the Url setter
                ' from ever switching these credentials off.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other URL the credential mode is treated as already chosen. Later Url
                ' changes then never touch UseDefaultCredentials, and it keeps whatever value the
                ' base class gave it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than Overrides, so this logic runs only when the object is used through a
        ''' connectorService reference. A call through a SoapHttpClientProtocol or WebClientProtocol
        ''' variable goes straight to the base Url and skips the credential check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold. The current base URL must be local, the
                ' credential mode must not have been chosen directly, and the new value must not
                ' be local. For example, after construction with a local URL (credentials True,
                ' flag False), setting a remote URL turns credentials off. Setting another local
                ' URL, or setting any URL after the caller has written UseDefaultCredentials,
                ' leaves them as they are.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property, not Me.UseDefaultCredentials, so the flag
                    ' stays False. Going through the shadowed setter would mark the choice as
                    ' explicit and change how later Url assignments behave.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored only after the check, because the check needs the old
                ' base URL to know whether the client is moving away from a local one.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any write through this class records that the caller
        ''' chose the credential mode. The getter simply returns the base value.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Once this is True it is never reset anywhere in this class. From then on, Url
                ' changes leave the credential setting alone, even when switching from a local
                ' address to a remote one.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each public Completed event uses a delegate type named after its operation. Handlers
        ''' attached with AddHandler or WithEvents get that operation's completion notice, and an
        ''' event with no handlers attached simply has nothing to call.
        ''' </summary>
        Public Event gelenBelgeDurumSorgulaCompleted As gelenBelgeDurumSorgulaCompletedEventHandler
        
        Public Event gelenBelgeleriListeleCompleted As gelenBelgeleriListeleCompletedEventHandler
        
        Public Event yereleAktarilacakBelgeleriAlCompleted As yereleAktarilacakBelgeleriAlCompletedEventHandler
        
        Public Event gidenBelgeleriIndirCompleted As gidenBelgeleriIndirCompletedEventHandler
        
        Public Event efaturaKullaniciBilgisiCompleted As efaturaKullaniciBilgisiCompletedEventHandler
        
        Public Event gelenBelgeleriAlCompleted As gelenBelgeleriAlCompletedEventHandler
        
        Public Event gelenBelgeXmlleriniAlCompleted As gelenBelgeXmlleriniAlCompletedEventHandler
        
        Public Event efaturaKullanicisiCompleted As efaturaKullanicisiCompletedEventHandler
        
        Public Event eFaturaKayitliKullaniciListeleCompleted As eFaturaKayitliKullaniciListeleCompletedEventHandler
        
        Public Event gelenBelgeleriIndirCompleted As gelenBelgeleriIndirCompletedEventHandler
        
        Public Event belgeGonderCompleted As belgeGonderCompletedEventHandler
        
        Public Event gidenBelgeDurumSorgulaCompleted As gidenBelgeDurumSorgulaCompletedEventHandler
        
        Public Event faturaTarihcesiSorgulaCompleted As faturaTarihcesiSorgulaCompletedEventHandler
        
        Public Event irsaliyeTarihcesiSorgulaCompleted As irsaliyeTarihcesiSorgulaCompletedEventHandler
        
        Public Event gelenBelgeEkleriAlCompleted As gelenBelgeEkleriAlCompletedEventHandler
        
        Public Event gidenBelgeEkleriAlCompleted As gidenBelgeEkleriAlCompletedEventHandler
        
        Public Event kayitliKullaniciListeleExtendedCompleted As kayitliKullaniciListeleExtendedCompletedEventHandler
        
        Public Event kayitliKullaniciListeleExtendedVknTcknCompleted As kayitliKullaniciListeleExtendedVknTcknCompletedEventHandler
        
        Public Event kayitliKullaniciListeleExtendedTimeCompleted As kayitliKullaniciListeleExtendedTimeCompletedEventHandler
        
        Public Event checkDateValidControlCompleted As checkDateValidControlCompletedEventHandler
        
        Public Event gidenBelgeleriListeleCompleted As gidenBelgeleriListeleCompletedEventHandler
        
        Public Event faturaNoUretCompleted As faturaNoUretCompletedEventHandler
        
        Public Event gidenBelgeleriListelePortalCompleted As gidenBelgeleriListelePortalCompletedEventHandler
        
        Public Event cokluGidenBelgeDurumSorgulaCompleted As cokluGidenBelgeDurumSorgulaCompletedEventHandler
        
        Public Event gidenBelgeDurumSorgulaExtCompleted As gidenBelgeDurumSorgulaExtCompletedEventHandler
        
        Public Event gidenBelgeDurumSorgulaPortalCompleted As gidenBelgeDurumSorgulaPortalCompletedEventHandler
        
        Public Event gidenBelgeDurumSorgulaEttnCompleted As gidenBelgeDurumSorgulaEttnCompletedEventHandler
        
        Public Event gidenBelgeDurumSorgulaBelgeNoCompleted As gidenBelgeDurumSorgulaBelgeNoCompletedEventHandler
        
        Public Event gidenBelgeDurumSorgulaYerelBelgeNoCompleted As gidenBelgeDurumSorgulaYerelBelgeNoCompletedEventHandler
        
        Public Event gelenBelgeDurumSorgulaExtCompleted As gelenBelgeDurumSorgulaExtCompletedEventHandler
        
        Public Event gelenBelgeleriListeleExtCompleted As gelenBelgeleriListeleExtCompletedEventHandler
        
        Public Event yereleAktarilacakBelgeleriAlExtCompleted As yereleAktarilacakBelgeleriAlExtCompletedEventHandler
        
        Public Event gelenBelgeleriAlExtCompleted As gelenBelgeleriAlExtCompletedEventHandler
        
        Public Event gelenBelgeleriAlExt2Completed As gelenBelgeleriAlExt2CompletedEventHandler
        
        ''' <summary>
        ''' The Ext, WithValidate and ExtWithValidate send variants each have their own event. A
        ''' handler attached to belgeGonderCompleted hears only that exact operation, not these
        ''' related ones.
        ''' </summary>
        Public Event belgeGonderExtCompleted As belgeGonderExtCompletedEventHandler
        
        Public Event belgeGonderWithValidateCompleted As belgeGonderWithValidateCompletedEventHandler
        
        Public Event belgeGonderExtWithValidateCompleted As belgeGonderExtWithValidateCompletedEventHandler
        
        Public Event eIrsaliyeKullanicisiCompleted As eIrsaliyeKullanicisiCompletedEventHandler
        
        Public Event eIrsaliyeKayitliKullaniciListeleCompleted As eIrsaliyeKayitliKullaniciListeleCompletedEventHandler
        
        Public Event gelenBelgeXmlleriniAlExtCompleted As gelenBelgeXmlleriniAlExtCompletedEventHandler
        
        Public Event gelenBelgeleriIndirExtCompleted As gelenBelgeleriIndirExtCompletedEventHandler
        
        Public Event gidenBelgeleriIndirPortalCompleted As gidenBelgeleriIndirPortalCompletedEventHandler
        
        Public Event efaturaKullaniciListesiCompleted As efaturaKullaniciListesiCompletedEventHandler
        
        Public Event belgelerAlindiCompleted As belgelerAlindiCompletedEventHandler
        
        Public Event belgeleriTekrarGonderCompleted As belgeleriTekrarGonderCompletedEventHandler
        
        Public Event belgeleriTekrarGonderBelgeOidCompleted As belgeleriTekrarGonderBelgeOidCompletedEventHandler
        
        Public Event belgeleriTekrarGonderYerelBelgeNoCompleted As belgeleriTekrarGonderYerelBelgeNoCompletedEventHandler
        
        Public Event gidenBelgeleriIndirEttnCompleted As gidenBelgeleriIndirEttnCompletedEventHandler
        
        Public Event gelenFaturalariArsiveKaldirCompleted As gelenFaturalariArsiveKaldirCompletedEventHandler
        
        Public Event gidenFaturalariArsiveKaldirCompleted As gidenFaturalariArsiveKaldirCompletedEventHandler
        
        ''' <summary>
        ''' Events are public, but only code inside this class can raise them, through RaiseEvent.
        ''' Outside code can only attach or detach handlers.
        ''' </summary>
        Public Event kontorBilgisiGetirCompleted As kontorBilgisiGetirCompletedEventHandler
        
        Public Event temelKontrollerIleBelgeGonderCompleted As temelKontrollerIleBelgeGonderCompletedEventHandler
        
        Public Event csXmlOnizlemeCompleted As csXmlOnizlemeCompletedEventHandler
        
        Public Event csXmlToUblCompleted As csXmlToUblCompletedEventHandler
        
        Public Event ublOnizlemeCompleted As ublOnizlemeCompletedEventHandler
        
        Public Event erpBilgileriBelirleCompleted As erpBilgileriBelirleCompletedEventHandler
        
        Public Event gelenTasinanBelgeleriIndirCompleted As gelenTasinanBelgeleriIndirCompletedEventHandler
        
        Public Event gidenTasinanBelgeleriIndirCompleted As gidenTasinanBelgeleriIndirCompletedEventHandler
        
        Public Event gelenIrsaliyeleriArsiveKaldirCompleted As gelenIrsaliyeleriArsiveKaldirCompletedEventHandler
        
        Public Event gidenIrsaliyeleriArsiveKaldirCompleted As gidenIrsaliyeleriArsiveKaldirCompletedEventHandler
        
        Public Event gidenBelgeTutarBilgileriSorgulaCompleted As gidenBelgeTutarBilgileriSorgulaCompletedEventHandler
        
        Public Event gelenBelgeTutarBilgileriSorgulaCompleted As gelenBelgeTutarBilgileriSorgulaCompletedEventHandler
        
        Public Event faturaMailGonderCompleted As faturaMailGonderCompletedEventHandler
        
        Public Event irsaliyeMailGonderCompleted As irsaliyeMailGonderCompletedEventHandler
        
        Public Event yolcuBeraberFaturaIptalEtCompleted As yolcuBeraberFaturaIptalEtCompletedEventHandler
        
        Public Event belgelerAlindiEntegrasyonSiparisNoGuncelleCompleted As belgelerAlindiEntegrasyonSiparisNoGuncelleCompletedEventHandler
        
        Public Event gelenStandartRapolariAlCompleted As gelenStandartRapolariAlCompletedEventHandler
        
        Public Event gelenTamamlananRapolariAlCompleted As gelenTamamlananRapolariAlCompletedEventHandler
        
        Public Event wsKullanicisiKaydetCompleted As wsKullanicisiKaydetCompletedEventHandler
        
        ''' <summary>
        ''' This is the last event in the class. Adding an operation means adding a callback field
        ''' and an event with the same name prefix, following the pattern above.
        ''' </summary>
        Public Event urunSablonlariniAlCompleted As urunSablonlariniAlCompletedEventHandler
        
    End Class
    
End Namespace
