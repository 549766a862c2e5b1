' Acts as a SOAP client proxy for a remote web service. Each operation has a blocking method that
' passes its arguments to Invoke and casts the first result. It also has asynchronous overloads
' that start InvokeAsync and hand completion to a cached callback delegate. For getBrand,
' getLogin, getSampleMasterLoad and getAutoBrandAndSearchButton, that callback is an
' On...OperationCompleted method that wraps the InvokeCompletedEventArgs in a typed args object
' and raises the matching Completed event. Every callback field is created on first use and reused
' by later calls of that operation on the same instance.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class QUASAZO_SERVICE
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' In Visual Basic, declaring an event also creates a hidden backing field named with an Event
    ''' suffix, such as getBrandCompletedEvent. The completion handlers below test that field for
    ''' Nothing to learn whether anyone has subscribed.
    ''' </summary>
    Public Event getCodeNmCompleted As getCodeNmCompletedEventHandler
    
    Public Event getColorMixHeaderData_FreeCompleted As getColorMixHeaderData_FreeCompletedEventHandler
    
    Public Event setRdataCCMInsertCompleted As setRdataCCMInsertCompletedEventHandler
    
    Public Event getFormulaSearchCompleted As getFormulaSearchCompletedEventHandler
    
    Public Event getSelPigment_LoadCompleted As getSelPigment_LoadCompletedEventHandler
    
    Public Event getUcLoadDataCompleted As getUcLoadDataCompletedEventHandler
    
    Public Event getUcFormulaInfo_LoadCompleted As getUcFormulaInfo_LoadCompletedEventHandler
    
    Public Event getColumnSetCompleted As getColumnSetCompletedEventHandler
    
    Public Event getMixDetailloadDataCompleted As getMixDetailloadDataCompletedEventHandler
    
    Public Event setSAMPLE_ChoiceMixcd_UpdateCompleted As setSAMPLE_ChoiceMixcd_UpdateCompletedEventHandler
    
    Public Event setSAMPLE_SEARCH_DETAIL_MEMO_UpdateCompleted As setSAMPLE_SEARCH_DETAIL_MEMO_UpdateCompletedEventHandler
    
    Public Event getLoginFormulaCompleted As getLoginFormulaCompletedEventHandler
    
    ''' <summary>
    ''' Document/literal with wrapped parameters, so the request carries a wrapper element named
    ''' after the method, with one child element per parameter in declaration order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getBrand", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getBrand(ByVal srcTable As String) As System.Data.DataSet
        ' Invoke blocks until the response arrives. A SOAP fault from the server surfaces here as
        ' an exception instead of a result, and results(0) holds the method's return value.
        Dim results() As Object = Me.Invoke("getBrand", New Object() {srcTable})
        ' CType passes Nothing through unchanged but throws InvalidCastException if the returned
        ' object is not a DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub getBrandAsync(ByVal srcTable As String)
        ' Delegates with a Nothing userState, so handlers of getBrandCompleted cannot tell
        ' concurrent calls apart by state.
        Me.getBrandAsync(srcTable, Nothing)
    End Sub
    
    Public Overloads Sub getBrandAsync(ByVal srcTable As String, ByVal userState As Object)
        ' Creates the callback once and keeps it in a field, so repeated calls reuse one delegate
        ' instead of allocating a new one each time.
        If (Me.getBrandOperationCompleted Is Nothing) Then
            Me.getBrandOperationCompleted = AddressOf Me.OngetBrandOperationCompleted
        End If
        ' Returns immediately. When the call ends, the protocol posts the callback through the
        ' synchronization context captured here, so a call started on a UI thread completes on
        ' that thread.
        Me.InvokeAsync("getBrand", New Object() {srcTable}, Me.getBrandOperationCompleted, userState)
    End Sub
    
    Private Sub OngetBrandOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the result, including any error, is silently dropped.
        If (Not (Me.getBrandCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied as is, so a failed call still
            ' raises the event, and handlers must check Error and Cancelled before using the
            ' result.
            RaiseEvent getBrandCompleted(Me, New getBrandCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped SOAP shape, with four string arguments that the server reads by position as
    ''' srcTable, strType, strValue1, strValue2.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getLogin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getLogin(ByVal srcTable As String, ByVal strType As String, ByVal strValue1 As String, ByVal strValue2 As String) As System.Data.DataSet
        ' Argument order in the array must match the parameter order above. Swapping strValue1 and
        ' strValue2 would send each value under the other's element.
        Dim results() As Object = Me.Invoke("getLogin", New Object() {srcTable, strType, strValue1, strValue2})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub getLoginAsync(ByVal srcTable As String, ByVal strType As String, ByVal strValue1 As String, ByVal strValue2 As String)
        Me.getLoginAsync(srcTable, strType, strValue1, strValue2, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the getBrandAsync pattern: lazy callback creation, then a non-blocking InvokeAsync
    ''' with the caller's userState.
    ''' </summary>
    Public Overloads Sub getLoginAsync(ByVal srcTable As String, ByVal strType As String, ByVal strValue1 As String, ByVal strValue2 As String, ByVal userState As Object)
        If (Me.getLoginOperationCompleted Is Nothing) Then
            Me.getLoginOperationCompleted = AddressOf Me.OngetLoginOperationCompleted
        End If
        Me.InvokeAsync("getLogin", New Object() {srcTable, strType, strValue1, strValue2}, Me.getLoginOperationCompleted, userState)
    End Sub
    
    Private Sub OngetLoginOperationCompleted(ByVal arg As Object)
        ' Skips building the typed args when nobody listens to getLoginCompleted.
        If (Not (Me.getLoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getLoginCompleted(Me, New getLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getSampleMasterLoad", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getSampleMasterLoad(ByVal srcTable As String, ByVal strValue1 As String, ByVal LanguageType As String, ByVal strValue2 As String) As System.Data.DataSet
        ' LanguageType sits third, between strValue1 and strValue2, and the array keeps that exact
        ' order.
        Dim results() As Object = Me.Invoke("getSampleMasterLoad", New Object() {srcTable, strValue1, LanguageType, strValue2})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub getSampleMasterLoadAsync(ByVal srcTable As String, ByVal strValue1 As String, ByVal LanguageType As String, ByVal strValue2 As String)
        Me.getSampleMasterLoadAsync(srcTable, strValue1, LanguageType, strValue2, Nothing)
    End Sub
    
    Public Overloads Sub getSampleMasterLoadAsync(ByVal srcTable As String, ByVal strValue1 As String, ByVal LanguageType As String, ByVal strValue2 As String, ByVal userState As Object)
        ' Lazily binds the shared callback for getSampleMasterLoad before the first asynchronous
        ' call.
        If (Me.getSampleMasterLoadOperationCompleted Is Nothing) Then
            Me.getSampleMasterLoadOperationCompleted = AddressOf Me.OngetSampleMasterLoadOperationCompleted
        End If
        Me.InvokeAsync("getSampleMasterLoad", New Object() {srcTable, strValue1, LanguageType, strValue2}, Me.getSampleMasterLoadOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSampleMasterLoadOperationCompleted(ByVal arg As Object)
        ' Raises getSampleMasterLoadCompleted only when a handler is attached; otherwise the
        ' outcome is discarded.
        If (Not (Me.getSampleMasterLoadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getSampleMasterLoadCompleted(Me, New getSampleMasterLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getAutoBrandAndSearchButton", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getAutoBrandAndSearchButton(ByVal srcTable As String, ByVal strValue1 As String, ByVal strValue2 As String) As System.Data.DataSet
        ' Three positional arguments; the DataSet cast below behaves as in getBrand.
        Dim results() As Object = Me.Invoke("getAutoBrandAndSearchButton", New Object() {srcTable, strValue1, strValue2})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub getAutoBrandAndSearchButtonAsync(ByVal srcTable As String, ByVal strValue1 As String, ByVal strValue2 As String)
        Me.getAutoBrandAndSearchButtonAsync(srcTable, strValue1, strValue2, Nothing)
    End Sub
    
    Public Overloads Sub getAutoBrandAndSearchButtonAsync(ByVal srcTable As String, ByVal strValue1 As String, ByVal strValue2 As String, ByVal userState As Object)
        ' Same lazy callback setup as the other operations, kept per operation so completions are
        ' routed to the right event.
        If (Me.getAutoBrandAndSearchButtonOperationCompleted Is Nothing) Then
            Me.getAutoBrandAndSearchButtonOperationCompleted = AddressOf Me.OngetAutoBrandAndSearchButtonOperationCompleted
        End If
        Me.InvokeAsync("getAutoBrandAndSearchButton", New Object() {srcTable, strValue1, strValue2}, Me.getAutoBrandAndSearchButtonOperationCompleted, userState)
    End Sub
    
    Private Sub OngetAutoBrandAndSearchButtonOperationCompleted(ByVal arg As Object)
        ' Wraps the raw completion arguments for getAutoBrandAndSearchButtonCompleted only when
        ' that event has subscribers.
        If (Not (Me.getAutoBrandAndSearchButtonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getAutoBrandAndSearchButtonCompleted(Me, New getAutoBrandAndSearchButtonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getCCMDatatoDataGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getCCMDatatoDataGridView(ByVal Base As String, ByVal sample_m_idx As String, ByVal LanguageType As String, ByVal strBrand As String, ByVal pigment1 As String, ByVal pigment2 As String, ByVal pigment3 As String) As System.Data.DataTable
        ' Unlike the other operations, this one returns a DataTable, so the cast below targets
        ' DataTable. Seven arguments are sent in declaration order, from Base through pigment3.
        Dim results() As Object = Me.Invoke("getCCMDatatoDataGridView", New Object() {Base, sample_m_idx, LanguageType, strBrand, pigment1, pigment2, pigment3})
        ' A returned object that is not a DataTable throws InvalidCastException here; Nothing is
        ' returned as Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub getCCMDatatoDataGridViewAsync(ByVal Base As String, ByVal sample_m_idx As String, ByVal LanguageType As String, ByVal strBrand As String, ByVal pigment1 As String, ByVal pigment2 As String, ByVal pigment3 As String)
        ' Supplies Nothing as userState and forwards all seven arguments unchanged.
        Me.getCCMDatatoDataGridViewAsync(Base, sample_m_idx, LanguageType, strBrand, pigment1, pigment2, pigment3, Nothing)
    End Sub
    
    Public Overloads Sub getCCMDatatoDataGridViewAsync(ByVal Base As String, ByVal sample_m_idx As String, ByVal LanguageType As String, ByVal strBrand As String, ByVal pigment1 As String, ByVal pigment2 As String, ByVal pigment3 As String, ByVal userState As Object)
        ' Creates the getCCMDatatoDataGridView callback on first use and reuses it on later calls.
        If (Me.getCCMDatatoDataGridViewOperationCompleted Is Nothing) Then
            Me.getCCMDatatoDataGridViewOperationCompleted = AddressOf Me.OngetCCMDatatoDataGridViewOperationCompleted
        End If
        ' The argument array mirrors the synchronous call, so both paths send identical requests.
        ' The callback field chosen here decides which completion handler receives the result.
        Me.InvokeAsync("getCCMDatatoDataGridView", New Object() {Base, sample_m_idx, LanguageType, strBrand, pigment1, pigment2, pigment3}, Me.getCCMDatatoDataGridViewOperationCompleted, userState)
    End Sub
    
End Class
