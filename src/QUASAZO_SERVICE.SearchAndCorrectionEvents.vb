' Adds public completion events, one per web-service operation name, to this SOAP HTTP client
' proxy class, named in the Completed style that .NET SOAP proxies use to report finished
' asynchronous calls; Option Strict Off lets this file use late binding and implicit narrowing
' conversions.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class QUASAZO_SERVICE
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Names that differ only by a trailing S, such as DETAIL here and DETAILS below, are separate
    ''' events, so a handler attached to one is not called through the other.
    ''' </summary>
    Public Event getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILCompleted As getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILCompletedEventHandler
    
    Public Event getSaveDPI_AUTO_SAMPLE_SEARCH_MASTERCompleted As getSaveDPI_AUTO_SAMPLE_SEARCH_MASTERCompletedEventHandler
    
    Public Event saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERTCompleted As saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERTCompletedEventHandler
    
    Public Event getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILSCompleted As getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILSCompletedEventHandler
    
    Public Event saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERTCompleted As saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERTCompletedEventHandler
    
    Public Event getMixRateCompleted As getMixRateCompletedEventHandler
    
    Public Event getDPI_AUTO_SAMPLE_SEARCH_TrialCompleted As getDPI_AUTO_SAMPLE_SEARCH_TrialCompletedEventHandler
    
    Public Event getDPI_AUTO_SAMPLE_SEARCH_DETAIL_TrialCompleted As getDPI_AUTO_SAMPLE_SEARCH_DETAIL_TrialCompletedEventHandler
    
    ''' <summary>
    ''' Delete and Insert completions for DETAILS are separate events, so code that needs both
    ''' outcomes must subscribe to each one.
    ''' </summary>
    Public Event setCorrectDETAILS_DeleteCompleted As setCorrectDETAILS_DeleteCompletedEventHandler
    
    Public Event setCorrectDETAILS_InsertCompleted As setCorrectDETAILS_InsertCompletedEventHandler
    
    Public Event setCorrectDETAIL_InsertCompleted As setCorrectDETAIL_InsertCompletedEventHandler
    
    Public Event setCorrectDETAIL_UpdateCompleted As setCorrectDETAIL_UpdateCompletedEventHandler
    
    Public Event setCorrectDETAIL_LAB_InsertCompleted As setCorrectDETAIL_LAB_InsertCompletedEventHandler
    
    Public Event setCorrect_UpdateCompleted As setCorrect_UpdateCompletedEventHandler
    
    Public Event getCorrectCompleted As getCorrectCompletedEventHandler
    
    ''' <summary>
    ''' Each event here has its own handler delegate type, so a subscriber's method must match that
    ''' event's delegate.
    ''' </summary>
    Public Event getSAMPLE_SEARCH_DETAIL_LAB_deltaECompleted As getSAMPLE_SEARCH_DETAIL_LAB_deltaECompletedEventHandler
End Class
