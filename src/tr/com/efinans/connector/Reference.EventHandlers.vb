Imports System
Imports System.CodeDom.Compiler

Namespace tr.com.efinans.connector
    
    ''' <summary>
    ''' One of four completion signatures, each typed to its own argument class. A handler written
    ''' for one belgeGonder variant therefore cannot be attached where another is expected.
    ''' </summary>
    <GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub belgeGonderCompletedEventHandler(ByVal sender As Object, ByVal e As belgeGonderCompletedEventArgs)
    
    ''' <summary>
    ''' The Ext variant has its own argument class, so a handler written for plain belgeGonder must
    ''' be re-declared, not reused, when a caller switches to this call.
    ''' </summary>
    <GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub belgeGonderExtCompletedEventHandler(ByVal sender As Object, ByVal e As belgeGonderExtCompletedEventArgs)
    
    ''' <summary>
    ''' This signature joins Ext and WithValidate, but its argument type differs from both
    ''' belgeGonderExt and belgeGonderWithValidate, so neither of their handlers binds here as
    ''' declared.
    ''' </summary>
    <GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub belgeGonderExtWithValidateCompletedEventHandler(ByVal sender As Object, ByVal e As belgeGonderExtWithValidateCompletedEventArgs)
    
    ''' <summary>
    ''' Renaming belgeGonderWithValidateCompletedEventArgs breaks every handler method declared with
    ''' that parameter type, not just this delegate.
    ''' </summary>
    <GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub belgeGonderWithValidateCompletedEventHandler(ByVal sender As Object, ByVal e As belgeGonderWithValidateCompletedEventArgs)
    
    ''' <summary>
    ''' Typed with the stock AsyncCompletedEventArgs, so e exposes only Error, Cancelled and
    ''' UserState. There is no result property to read, and a handler should inspect e.Error before
    ''' treating the call as finished.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub belgelerAlindiCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' This has the same shape as belgelerAlindiCompletedEventHandler yet is a distinct delegate
    ''' type. An instance of one cannot be assigned to a variable of the other without wrapping, for
    ''' example New belgelerAlindiEntegrasyonSiparisNoGuncelleCompletedEventHandler(AddressOf
    ''' h.Invoke).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub belgelerAlindiEntegrasyonSiparisNoGuncelleCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' sender arrives as Object, so cast it before use; this signature fixes only the argument
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub belgeleriTekrarGonderCompletedEventHandler(ByVal sender As Object, ByVal e As belgeleriTekrarGonderCompletedEventArgs)
    
    ''' <summary>
    ''' Its argument class is separate from belgeleriTekrarGonder's, so a handler for one resend
    ''' variant cannot be attached to the other directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub belgeleriTekrarGonderBelgeOidCompletedEventHandler(ByVal sender As Object, ByVal e As belgeleriTekrarGonderBelgeOidCompletedEventArgs)
    
    ''' <summary>
    ''' Under Visual Basic relaxed delegate conversion, a bound method may declare this exact
    ''' argument type, a base type of it, or no parameters at all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub belgeleriTekrarGonderYerelBelgeNoCompletedEventHandler(ByVal sender As Object, ByVal e As belgeleriTekrarGonderYerelBelgeNoCompletedEventArgs)
    
    ''' <summary>
    ''' Only Error, Cancelled and UserState reach the handler. Anything more the handler needs must
    ''' come from state it tracks itself, keyed through e.UserState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub checkDateValidControlCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Delegates are multicast: when several handlers are combined they run in attachment order,
    ''' and an exception thrown by one skips every handler after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub cokluGidenBelgeDurumSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As cokluGidenBelgeDurumSorgulaCompletedEventArgs)
    
    ''' <summary>
    ''' Only its argument class sets it apart from the csXmlToUbl signature below, and that is
    ''' enough to keep their handlers from binding to each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub csXmlOnizlemeCompletedEventHandler(ByVal sender As Object, ByVal e As csXmlOnizlemeCompletedEventArgs)
    
    ''' <summary>
    ''' The handler receives csXmlToUblCompletedEventArgs; any method bound here must accept that
    ''' type or a base of it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub csXmlToUblCompletedEventHandler(ByVal sender As Object, ByVal e As csXmlToUblCompletedEventArgs)
    
    ''' <summary>
    ''' Changing this parameter type forces a matching change in every handler that subscribes
    ''' through this delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub eFaturaKayitliKullaniciListeleCompletedEventHandler(ByVal sender As Object, ByVal e As eFaturaKayitliKullaniciListeleCompletedEventArgs)
    
    ''' <summary>
    ''' This signature is independent of the two efaturaKullanici delegates that follow, despite the
    ''' shared prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub efaturaKullaniciBilgisiCompletedEventHandler(ByVal sender As Object, ByVal e As efaturaKullaniciBilgisiCompletedEventArgs)
    
    ''' <summary>
    ''' Its argument class differs from efaturaKullaniciBilgisi's, so their handlers are not
    ''' interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub efaturaKullaniciListesiCompletedEventHandler(ByVal sender As Object, ByVal e As efaturaKullaniciListesiCompletedEventArgs)
    
    ''' <summary>
    ''' Invoke passes both arguments positionally: sender first, then the efaturaKullanicisi
    ''' argument object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub efaturaKullanicisiCompletedEventHandler(ByVal sender As Object, ByVal e As efaturaKullanicisiCompletedEventArgs)
    
    ''' <summary>
    ''' It mirrors the eFatura listing delegate above but is bound to its own argument type, so one
    ''' handler cannot serve both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub eIrsaliyeKayitliKullaniciListeleCompletedEventHandler(ByVal sender As Object, ByVal e As eIrsaliyeKayitliKullaniciListeleCompletedEventArgs)
    
    ''' <summary>
    ''' sender is typed Object, and handlers needing the caller must cast it themselves.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub eIrsaliyeKullanicisiCompletedEventHandler(ByVal sender As Object, ByVal e As eIrsaliyeKullanicisiCompletedEventArgs)
    
    ''' <summary>
    ''' It carries no typed result; e holds only Error, Cancelled and UserState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub erpBilgileriBelirleCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' A handler bound here receives faturaKepIleIadeEdildiCompletedEventArgs and nothing else
    ''' typed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaKepIleIadeEdildiCompletedEventHandler(ByVal sender As Object, ByVal e As faturaKepIleIadeEdildiCompletedEventArgs)
    
    ''' <summary>
    ''' The Iptal variant has its own argument type, so the handler for the original call cannot be
    ''' reused here unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaKepIleIadeEdildiIptalCompletedEventHandler(ByVal sender As Object, ByVal e As faturaKepIleIadeEdildiIptalCompletedEventArgs)
    
    ''' <summary>
    ''' The argument is AsyncCompletedEventArgs, so success shows only as e.Error being Nothing and
    ''' e.Cancelled being False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaMailGonderCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Subscribing with a method of the wrong argument type fails at compile time, not when the
    ''' event fires.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaNoUretCompletedEventHandler(ByVal sender As Object, ByVal e As faturaNoUretCompletedEventArgs)
    
    ''' <summary>
    ''' The argument class is faturaTarihcesiSorgulaCompletedEventArgs; compare the irsaliye history
    ''' delegate further down, which uses a separate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaTarihcesiSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As faturaTarihcesiSorgulaCompletedEventArgs)
    
    ''' <summary>
    ''' Its argument type is distinct from the Iptal variant on the next declaration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturayaItirazEdildiCompletedEventHandler(ByVal sender As Object, ByVal e As faturayaItirazEdildiCompletedEventArgs)
    
    ''' <summary>
    ''' Paired with the delegate above; the two still need separate handler methods or relaxed
    ''' signatures.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturayaItirazEdildiIptalCompletedEventHandler(ByVal sender As Object, ByVal e As faturayaItirazEdildiIptalCompletedEventArgs)
    
    ''' <summary>
    ''' The plain query variant; the Ext form below does not share its argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenBelgeDurumSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As gelenBelgeDurumSorgulaCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers written for the plain gelenBelgeDurumSorgula signature cannot bind here without
    ''' changing their parameter type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenBelgeDurumSorgulaExtCompletedEventHandler(ByVal sender As Object, ByVal e As gelenBelgeDurumSorgulaExtCompletedEventArgs)
    
    ''' <summary>
    ''' Each delegate fixes one argument type; this one fixes gelenBelgeEkleriAlCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenBelgeEkleriAlCompletedEventHandler(ByVal sender As Object, ByVal e As gelenBelgeEkleriAlCompletedEventArgs)
    
    ''' <summary>
    ''' This is the base of a three-way family (plain, Ext, Ext2), and each member has its own
    ''' argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenBelgeleriAlCompletedEventHandler(ByVal sender As Object, ByVal e As gelenBelgeleriAlCompletedEventArgs)
    
    ''' <summary>
    ''' The Ext step of the family; its argument type differs from both its neighbours.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenBelgeleriAlExtCompletedEventHandler(ByVal sender As Object, ByVal e As gelenBelgeleriAlExtCompletedEventArgs)
    
    ''' <summary>
    ''' The Ext2 member; moving a caller from Ext to Ext2 means re-declaring its handler's
    ''' parameter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenBelgeleriAlExt2CompletedEventHandler(ByVal sender As Object, ByVal e As gelenBelgeleriAlExt2CompletedEventArgs)
    
    ''' <summary>
    ''' The download variant is separate from the gelenBelgeleriAl family above and carries its own
    ''' argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenBelgeleriIndirCompletedEventHandler(ByVal sender As Object, ByVal e As gelenBelgeleriIndirCompletedEventArgs)
    
    ''' <summary>
    ''' Its argument type differs from the plain download signature on the previous declaration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenBelgeleriIndirExtCompletedEventHandler(ByVal sender As Object, ByVal e As gelenBelgeleriIndirExtCompletedEventArgs)
    
    ''' <summary>
    ''' A listing signature with no shared type with the download or get delegates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenBelgeleriListeleCompletedEventHandler(ByVal sender As Object, ByVal e As gelenBelgeleriListeleCompletedEventArgs)
    
    ''' <summary>
    ''' The Ext listing variant has its own argument type, distinct from
    ''' gelenBelgeleriListeleCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenBelgeleriListeleExtCompletedEventHandler(ByVal sender As Object, ByVal e As gelenBelgeleriListeleExtCompletedEventArgs)
    
    ''' <summary>
    ''' e is the query-specific argument class; sender still needs a cast to reach the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenBelgeTutarBilgileriSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As gelenBelgeTutarBilgileriSorgulaCompletedEventArgs)
    
    ''' <summary>
    ''' The plain XML retrieval signature; see the Ext counterpart immediately below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenBelgeXmlleriniAlCompletedEventHandler(ByVal sender As Object, ByVal e As gelenBelgeXmlleriniAlCompletedEventArgs)
    
    ''' <summary>
    ''' It does not accept a handler typed for gelenBelgeXmlleriniAlCompletedEventArgs unless that
    ''' handler takes a common base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenBelgeXmlleriniAlExtCompletedEventHandler(ByVal sender As Object, ByVal e As gelenBelgeXmlleriniAlExtCompletedEventArgs)
    
    ''' <summary>
    ''' This has the same parameter list as the three other archive delegates, yet each is its own
    ''' type and they are not assignable to one another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenFaturalariArsiveKaldirCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' With AsyncCompletedEventArgs, a failure is signalled only by e.Error, and the handler cannot
    ''' read a returned value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenIrsaliyeleriArsiveKaldirCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' The argument type is gelenStandartRapolariAlCompletedEventArgs, spelled as declared;
    ''' renaming it means updating every handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenStandartRapolariAlCompletedEventHandler(ByVal sender As Object, ByVal e As gelenStandartRapolariAlCompletedEventArgs)
    
    ''' <summary>
    ''' Its argument class is separate from the standard-report signature directly above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenTamamlananRapolariAlCompletedEventHandler(ByVal sender As Object, ByVal e As gelenTamamlananRapolariAlCompletedEventArgs)
    
    ''' <summary>
    ''' A distinct argument type from gelenBelgeleriIndir, even though both download incoming
    ''' documents by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gelenTasinanBelgeleriIndirCompletedEventHandler(ByVal sender As Object, ByVal e As gelenTasinanBelgeleriIndirCompletedEventArgs)
    
    ''' <summary>
    ''' This is the first of six outgoing status-query signatures, each keyed to its own argument
    ''' class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gidenBelgeDurumSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As gidenBelgeDurumSorgulaCompletedEventArgs)
    
    ''' <summary>
    ''' The BelgeNo variant; its handler cannot be shared with the plain or Ettn variants as
    ''' declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gidenBelgeDurumSorgulaBelgeNoCompletedEventHandler(ByVal sender As Object, ByVal e As gidenBelgeDurumSorgulaBelgeNoCompletedEventArgs)
    
    ''' <summary>
    ''' The Ettn variant of the outgoing status query, bound to
    ''' gidenBelgeDurumSorgulaEttnCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gidenBelgeDurumSorgulaEttnCompletedEventHandler(ByVal sender As Object, ByVal e As gidenBelgeDurumSorgulaEttnCompletedEventArgs)
    
    ''' <summary>
    ''' The Ext variant; a method declared for any sibling argument type will not bind here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gidenBelgeDurumSorgulaExtCompletedEventHandler(ByVal sender As Object, ByVal e As gidenBelgeDurumSorgulaExtCompletedEventArgs)
    
    ''' <summary>
    ''' The Portal variant keeps its own argument class, separate from the other status queries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gidenBelgeDurumSorgulaPortalCompletedEventHandler(ByVal sender As Object, ByVal e As gidenBelgeDurumSorgulaPortalCompletedEventArgs)
    
    ''' <summary>
    ''' YerelBelgeNo completes the status family; like the resend YerelBelgeNo delegate, it has a
    ''' dedicated argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gidenBelgeDurumSorgulaYerelBelgeNoCompletedEventHandler(ByVal sender As Object, ByVal e As gidenBelgeDurumSorgulaYerelBelgeNoCompletedEventArgs)
    
    ''' <summary>
    ''' This is the outgoing attachments signature; its incoming counterpart above uses a different
    ''' argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gidenBelgeEkleriAlCompletedEventHandler(ByVal sender As Object, ByVal e As gidenBelgeEkleriAlCompletedEventArgs)
    
    ''' <summary>
    ''' Outgoing download, plain form; the Ettn and Portal forms follow with separate types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gidenBelgeleriIndirCompletedEventHandler(ByVal sender As Object, ByVal e As gidenBelgeleriIndirCompletedEventArgs)
    
    ''' <summary>
    ''' Its argument class is gidenBelgeleriIndirEttnCompletedEventArgs, so it is not
    ''' interchangeable with the plain download handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gidenBelgeleriIndirEttnCompletedEventHandler(ByVal sender As Object, ByVal e As gidenBelgeleriIndirEttnCompletedEventArgs)
    
    ''' <summary>
    ''' The Portal download variant has its own argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gidenBelgeleriIndirPortalCompletedEventHandler(ByVal sender As Object, ByVal e As gidenBelgeleriIndirPortalCompletedEventArgs)
    
    ''' <summary>
    ''' This outgoing listing signature is distinct from gelenBelgeleriListele for incoming
    ''' documents.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gidenBelgeleriListeleCompletedEventHandler(ByVal sender As Object, ByVal e As gidenBelgeleriListeleCompletedEventArgs)
    
    ''' <summary>
    ''' The Portal listing variant needs a handler typed for its own argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gidenBelgeleriListelePortalCompletedEventHandler(ByVal sender As Object, ByVal e As gidenBelgeleriListelePortalCompletedEventArgs)
    
    ''' <summary>
    ''' This mirrors the incoming amount query but is bound to
    ''' gidenBelgeTutarBilgileriSorgulaCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gidenBelgeTutarBilgileriSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As gidenBelgeTutarBilgileriSorgulaCompletedEventArgs)
    
    ''' <summary>
    ''' It carries no result type; handlers read e.Error and e.Cancelled only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gidenFaturalariArsiveKaldirCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' It is shaped like the other archive delegates; a single method can subscribe to all four
    ''' because their parameters match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gidenIrsaliyeleriArsiveKaldirCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Its argument type differs from the incoming moved-documents download above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub gidenTasinanBelgeleriIndirCompletedEventHandler(ByVal sender As Object, ByVal e As gidenTasinanBelgeleriIndirCompletedEventArgs)
    
    ''' <summary>
    ''' Like faturaMailGonder, it uses AsyncCompletedEventArgs, so completion carries no payload
    ''' beyond error, cancellation and user state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub irsaliyeMailGonderCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' The argument type is separate from faturaTarihcesiSorgula's, so history handlers cannot be
    ''' shared between the two.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub irsaliyeTarihcesiSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As irsaliyeTarihcesiSorgulaCompletedEventArgs)
    
    ''' <summary>
    ''' This is the base of three Extended listing signatures, each with its own argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub kayitliKullaniciListeleExtendedCompletedEventHandler(ByVal sender As Object, ByVal e As kayitliKullaniciListeleExtendedCompletedEventArgs)
    
    ''' <summary>
    ''' The Time variant; a handler for the plain Extended form must change its parameter type to
    ''' bind here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub kayitliKullaniciListeleExtendedTimeCompletedEventHandler(ByVal sender As Object, ByVal e As kayitliKullaniciListeleExtendedTimeCompletedEventArgs)
    
    ''' <summary>
    ''' The VknTckn variant completes the Extended family with a third distinct argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub kayitliKullaniciListeleExtendedVknTcknCompletedEventHandler(ByVal sender As Object, ByVal e As kayitliKullaniciListeleExtendedVknTcknCompletedEventArgs)
    
    ''' <summary>
    ''' The handler gets kontorBilgisiGetirCompletedEventArgs; sender is still Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub kontorBilgisiGetirCompletedEventHandler(ByVal sender As Object, ByVal e As kontorBilgisiGetirCompletedEventArgs)
    
    ''' <summary>
    ''' This is separate from all four belgeGonder signatures at the top, even though it also sends
    ''' a document.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub temelKontrollerIleBelgeGonderCompletedEventHandler(ByVal sender As Object, ByVal e As temelKontrollerIleBelgeGonderCompletedEventArgs)
    
    ''' <summary>
    ''' e is toplamBelgeSayisiGetirCompletedEventArgs; binding a method with another argument type
    ''' fails to compile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub toplamBelgeSayisiGetirCompletedEventHandler(ByVal sender As Object, ByVal e As toplamBelgeSayisiGetirCompletedEventArgs)
    
    ''' <summary>
    ''' The UBL preview signature has its own argument type, unrelated to csXmlOnizleme's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ublOnizlemeCompletedEventHandler(ByVal sender As Object, ByVal e As ublOnizlemeCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers must accept urunSablonlariniAlCompletedEventArgs or a base type of it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub urunSablonlariniAlCompletedEventHandler(ByVal sender As Object, ByVal e As urunSablonlariniAlCompletedEventArgs)
    
    ''' <summary>
    ''' sender is untyped and e is wsKullanicisiKaydetCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub wsKullanicisiKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As wsKullanicisiKaydetCompletedEventArgs)
    
    ''' <summary>
    ''' The plain form; the Ext variant on the next declaration has its own argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub yereleAktarilacakBelgeleriAlCompletedEventHandler(ByVal sender As Object, ByVal e As yereleAktarilacakBelgeleriAlCompletedEventArgs)
    
    ''' <summary>
    ''' It does not accept handlers declared for yereleAktarilacakBelgeleriAlCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub yereleAktarilacakBelgeleriAlExtCompletedEventHandler(ByVal sender As Object, ByVal e As yereleAktarilacakBelgeleriAlExtCompletedEventArgs)
    
    ''' <summary>
    ''' This final signature uses AsyncCompletedEventArgs, so an exception thrown by one combined
    ''' handler skips any handlers attached after it and leaves no typed result to inspect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub yolcuBeraberFaturaIptalEtCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
End Namespace
