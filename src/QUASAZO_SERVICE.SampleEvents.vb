' Declares, on a SOAP HTTP client proxy class, one public Completed event per named operation,
' each typed by its own handler delegate, which fixes what subscribers receive. Option Strict Off
' here allows late binding and implicit narrowing conversions in this part of the class.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class QUASAZO_SERVICE
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each event takes an existing delegate type instead of a parameter list, so changing a
    ''' handler's signature means changing that delegate; callers attach with AddHandler or with
    ''' Handles on a WithEvents variable.
    ''' </summary>
    Public Event setSAMPLE_MASTER_Name_UpdateCompleted As setSAMPLE_MASTER_Name_UpdateCompletedEventHandler
    
    Public Event getTonerTabControlToStepIdxCompleted As getTonerTabControlToStepIdxCompletedEventHandler
    
    Public Event getTonerTabControlToStepItemCompleted As getTonerTabControlToStepItemCompletedEventHandler
    
    Public Event getTonerTabControlToStepCompleted As getTonerTabControlToStepCompletedEventHandler
    
    Public Event getTonerTabControlToStepItemDetailCompleted As getTonerTabControlToStepItemDetailCompletedEventHandler
    
    ''' <summary>
    ''' These delete-named events are separate members, so a handler attached to one is never called
    ''' when another is raised.
    ''' </summary>
    Public Event setDPI_AUTO_SAMPLE_SEARCH_ALL_DeleteCompleted As setDPI_AUTO_SAMPLE_SEARCH_ALL_DeleteCompletedEventHandler
    
    Public Event setDPI_AUTO_SAMPLE_SEARCH_DETAILS_DeleteCompleted As setDPI_AUTO_SAMPLE_SEARCH_DETAILS_DeleteCompletedEventHandler
    
    Public Event setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_DeleteCompleted As setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_DeleteCompletedEventHandler
    
    Public Event setDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteCompleted As setDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteCompletedEventHandler
    
    Public Event setDPI_AUTO_SAMPLE_SEARCH_MASTER_DeleteCompleted As setDPI_AUTO_SAMPLE_SEARCH_MASTER_DeleteCompletedEventHandler
    
    Public Event setDPI_AUTO_SAMPLE_MASTER_DeleteCompleted As setDPI_AUTO_SAMPLE_MASTER_DeleteCompletedEventHandler
    
    Public Event setSampleAvg_InsertCompleted As setSampleAvg_InsertCompletedEventHandler
    
    Public Event setSAMPLE_MASTER_UpdateCompleted As setSAMPLE_MASTER_UpdateCompletedEventHandler
    
    Public Event saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERTCompleted As saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERTCompletedEventHandler
    
    Public Event saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERTCompleted As saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERTCompletedEventHandler
    
    ''' <summary>
    ''' In Visual Basic, raising an event with no handlers attached does nothing, so any of these
    ''' events may be left unsubscribed.
    ''' </summary>
    Public Event saveCCMDataCompleted As saveCCMDataCompletedEventHandler
    
End Class
