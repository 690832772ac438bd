Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DpPosApi
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event Upload_ps_opitemCompleted As Upload_ps_opitemCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_ps_sgoodsCompleted As Upload_ps_sgoodsCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_ps_sgitemCompleted As Upload_ps_sgitemCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_ps_inpCompleted As Upload_ps_inpCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_ps_ipitemCompleted As Upload_ps_ipitemCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_ps_tsclasslogCompleted As Upload_ps_tsclasslogCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_ps_adpointCompleted As Upload_ps_adpointCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ps_outpCompleted As Download_ps_outpCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ps_opitemCompleted As Download_ps_opitemCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ps_inpCompleted As Download_ps_inpCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ps_ipitemCompleted As Download_ps_ipitemCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ps_sgoodsCompleted As Download_ps_sgoodsCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ps_sgitemCompleted As Download_ps_sgitemCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ps_ctmCompleted As Download_ps_ctmCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ps_goodsCompleted As Download_ps_goodsCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ps_supCompleted As Download_ps_supCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ps_posschCompleted As Download_ps_posschCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ps_stockCompleted As Download_ps_stockCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ps_salesCompleted As Download_ps_salesCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ps_promoCompleted As Download_ps_promoCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_ps_CtmpointCompleted As Download_ps_CtmpointCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_android_ctmCompleted As Upload_android_ctmCompletedEventHandler
    
End Class
