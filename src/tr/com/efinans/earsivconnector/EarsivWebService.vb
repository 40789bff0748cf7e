Option Strict On
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace tr.com.efinans.earsivconnector
    
    Partial Public Class EarsivWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event faturaNoUretCompleted As faturaNoUretCompletedEventHandler
        
        '''<remarks/>
        Public Event faturaOlusturCompleted As faturaOlusturCompletedEventHandler
        
        '''<remarks/>
        Public Event faturaOlusturExtCompleted As faturaOlusturExtCompletedEventHandler
        
        '''<remarks/>
        Public Event faturaSorgulaExtCompleted As faturaSorgulaExtCompletedEventHandler
        
        '''<remarks/>
        Public Event aliciEpostaEkleSilGuncelleCompleted As aliciEpostaEkleSilGuncelleCompletedEventHandler
        
        '''<remarks/>
        Public Event ePostaGonderCompleted As ePostaGonderCompletedEventHandler
        
        '''<remarks/>
        Public Event faturaIptalEtCompleted As faturaIptalEtCompletedEventHandler
        
        '''<remarks/>
        Public Event faturaIptaliKaldirCompleted As faturaIptaliKaldirCompletedEventHandler
        
        '''<remarks/>
        Public Event ePostaDurumSorgulaCompleted As ePostaDurumSorgulaCompletedEventHandler
        
        '''<remarks/>
        Public Event servisSaglayicidanEpostaDurumSorgulaCompleted As servisSaglayicidanEpostaDurumSorgulaCompletedEventHandler
        
        '''<remarks/>
        Public Event raporDurumSorgulaCompleted As raporDurumSorgulaCompletedEventHandler
        
        '''<remarks/>
        Public Event raporBolumListesiSorgulaCompleted As raporBolumListesiSorgulaCompletedEventHandler
        
        '''<remarks/>
        Public Event raporBolumListesiSorgulaWithInputCompleted As raporBolumListesiSorgulaWithInputCompletedEventHandler
        
        '''<remarks/>
        Public Event raporBolumListesiDetayliSorgulaCompleted As raporBolumListesiDetayliSorgulaCompletedEventHandler
        
        '''<remarks/>
        Public Event raporGonderCompleted As raporGonderCompletedEventHandler
        
        '''<remarks/>
        Public Event faturaSorgulaCompleted As faturaSorgulaCompletedEventHandler
        
    End Class
    
End Namespace
