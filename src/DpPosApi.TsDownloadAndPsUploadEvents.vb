Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DpPosApi
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event Upload_ts_posschCompleted As Upload_ts_posschCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ts_ctmCompleted As Download_ts_ctmCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ts_tsmenuCompleted As Download_ts_tsmenuCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ts_tsmenuiCompleted As Download_ts_tsmenuiCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ts_tststgCompleted As Download_ts_tststgCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ts_tsfsetCompleted As Download_ts_tsfsetCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ts_tasteCompleted As Download_ts_tasteCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ts_flavorCompleted As Download_ts_flavorCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ts_flavoriCompleted As Download_ts_flavoriCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ts_outpCompleted As Download_ts_outpCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ts_opitemCompleted As Download_ts_opitemCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ts_toutpCompleted As Download_ts_toutpCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ts_TopitemCompleted As Download_ts_TopitemCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ts_CtmpointCompleted As Download_ts_CtmpointCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_ps_ctmCompleted As Upload_ps_ctmCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_ps_salesCompleted As Upload_ps_salesCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_ps_goodsCompleted As Upload_ps_goodsCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_ps_posschCompleted As Upload_ps_posschCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_ps_stnoCompleted As Upload_ps_stnoCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_ps_promoCompleted As Upload_ps_promoCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_ps_supCompleted As Upload_ps_supCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_ps_outpCompleted As Upload_ps_outpCompletedEventHandler
    
End Class
