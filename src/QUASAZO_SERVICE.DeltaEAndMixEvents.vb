Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class QUASAZO_SERVICE
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event getSAMPLE_SEARCH_DETAIL_LAB_deltaE_SingleCompleted As getSAMPLE_SEARCH_DETAIL_LAB_deltaE_SingleCompletedEventHandler
    
    '''<remarks/>
    Public Event setSAMPLE_SEARCH_DETAIL_LAB_deltaE_UpdateCompleted As setSAMPLE_SEARCH_DETAIL_LAB_deltaE_UpdateCompletedEventHandler
    
    '''<remarks/>
    Public Event setSAMPLE_SEARCH_MASTER_search_d_idx_UpdateCompleted As setSAMPLE_SEARCH_MASTER_search_d_idx_UpdateCompletedEventHandler
    
    '''<remarks/>
    Public Event setDPI_AUTO_SAMPLE_SEARCH_DETAIL_UpdateCompleted As setDPI_AUTO_SAMPLE_SEARCH_DETAIL_UpdateCompletedEventHandler
    
    '''<remarks/>
    Public Event setDPI_AUTO_SAMPLE_SEARCH_MASTER_UpdateCompleted As setDPI_AUTO_SAMPLE_SEARCH_MASTER_UpdateCompletedEventHandler
    
    '''<remarks/>
    Public Event setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_UpdateCompleted As setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_UpdateCompletedEventHandler
    
    '''<remarks/>
    Public Event setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_DeleteCompleted As setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_DeleteCompletedEventHandler
    
    '''<remarks/>
    Public Event getGravityCompleted As getGravityCompletedEventHandler
    
    '''<remarks/>
    Public Event getColorMixHeaderDataCompleted As getColorMixHeaderDataCompletedEventHandler
    
    '''<remarks/>
    Public Event getConTainerCompleted As getConTainerCompletedEventHandler
    
    '''<remarks/>
    Public Event getTonerCompleted As getTonerCompletedEventHandler
    
    '''<remarks/>
    Public Event getTotalRateCompleted As getTotalRateCompletedEventHandler
    
    '''<remarks/>
    Public Event getTonerNameCompleted As getTonerNameCompletedEventHandler
    
    '''<remarks/>
    Public Event getUnitpriceCompleted As getUnitpriceCompletedEventHandler
    
    '''<remarks/>
    Public Event setReCalculationCompleted As setReCalculationCompletedEventHandler
    
    '''<remarks/>
    Public Event setReCaculrateAddCompleted As setReCaculrateAddCompletedEventHandler
    
    '''<remarks/>
    Public Event getTonerPriceCompleted As getTonerPriceCompletedEventHandler
    
    '''<remarks/>
    Public Event getDeltaECompleted As getDeltaECompletedEventHandler
    
    '''<remarks/>
    Public Event getGradientColorCompleted As getGradientColorCompletedEventHandler
End Class
