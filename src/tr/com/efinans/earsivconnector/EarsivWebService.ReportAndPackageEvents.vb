Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace tr.com.efinans.earsivconnector
    
    Partial Public Class EarsivWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event raporBolumleriOlusturCompleted As raporBolumleriOlusturCompletedEventHandler
        
        '''<remarks/>
        Public Event raporBolumAlCompleted As raporBolumAlCompletedEventHandler
        
        '''<remarks/>
        Public Event raporBolumSilCompleted As raporBolumSilCompletedEventHandler
        
        '''<remarks/>
        Public Event raporBolumBilgisiAlCompleted As raporBolumBilgisiAlCompletedEventHandler
        
        '''<remarks/>
        Public Event topluFaturaPaketDosyaGonderCompleted As topluFaturaPaketDosyaGonderCompletedEventHandler
        
        '''<remarks/>
        Public Event topluFaturaPaketDosyasiSorgulaCompleted As topluFaturaPaketDosyasiSorgulaCompletedEventHandler
        
        '''<remarks/>
        Public Event topluFaturaPaketSorgulaCompleted As topluFaturaPaketSorgulaCompletedEventHandler
        
        '''<remarks/>
        Public Event topluFaturaPaketOnaylaCompleted As topluFaturaPaketOnaylaCompletedEventHandler
        
        '''<remarks/>
        Public Event kontorBilgisiGetirCompleted As kontorBilgisiGetirCompletedEventHandler
        
        '''<remarks/>
        Public Event faturaOnizlemeCompleted As faturaOnizlemeCompletedEventHandler
        
        '''<remarks/>
        Public Event efaturaKullanicisiCompleted As efaturaKullanicisiCompletedEventHandler
        
        '''<remarks/>
        Public Event efaturaKullanicisiKontrolCompleted As efaturaKullanicisiKontrolCompletedEventHandler
        
        '''<remarks/>
        Public Event eFaturaKayitliKullaniciListeleCompleted As eFaturaKayitliKullaniciListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event faturaListeSorgulaCompleted As faturaListeSorgulaCompletedEventHandler
        
        '''<remarks/>
        Public Event faturaListeSorgulaPortalCompleted As faturaListeSorgulaPortalCompletedEventHandler
        
    End Class
    
End Namespace
