' Wraps calls to a remote SOAP web service that update a sample master, fetch toner step tables
' and delete sample and search records. Each operation is offered three ways: a blocking function,
' a pair of asynchronous overloads, and a private completion handler. A blocking call goes through
' Invoke and unwraps the first reply element as an Integer or a DataTable. An asynchronous call
' stores a callback delegate in a per-operation field and passes it to InvokeAsync with the
' caller's state. That callback later raises the operation's Completed event, but only when a
' handler is attached. Nothing in the proxy orders the delete calls, so each is an independent
' request.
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
    ''' Callback handed to InvokeAsync for the grid-data request. The framework passes
    ''' InvokeCompletedEventArgs as arg, and its Results, Error, Cancelled and UserState are copied
    ''' unchanged into the typed event arguments.
    ''' </summary>
    Private Sub OngetCCMDatatoDataGridViewOperationCompleted(ByVal arg As Object)
        ' Tests the event's hidden backing field. With no handler attached, the reply is dropped
        ' without building event arguments, and any Error or cancellation goes unnoticed.
        If (Not (Me.getCCMDatatoDataGridViewCompletedEvent) Is Nothing) Then
            ' A direct cast. When InvokeAsync supplies arg it is always InvokeCompletedEventArgs;
            ' any other caller passing a different type would get an InvalidCastException here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' InvokeAsync posts this callback through the synchronization context captured when
            ' the call began. A handler on a UI thread can therefore touch controls, but it must
            ' check Error before reading the result.
            RaiseEvent getCCMDatatoDataGridViewCompleted(Me, New getCCMDatatoDataGridViewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setSAMPLE_MASTER_searchMasterIdx_Update", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setSAMPLE_MASTER_searchMasterIdx_Update(ByVal strSample_m_idx As String, ByVal strSearch_m_idx As String, ByVal wk_UserID As String) As Integer
        ' Invoke finds the web method by this name string, so it must match the function name
        ' exactly. The object array must also list values in the declared parameter order, because
        ' elements are matched by position. The call blocks until the reply arrives and throws on
        ' a SOAP fault or transport failure.
        Dim results() As Object = Me.Invoke("setSAMPLE_MASTER_searchMasterIdx_Update", New Object() {strSample_m_idx, strSearch_m_idx, wk_UserID})
        ' Element 0 of the reply array is the service's return value. If the reply carries no
        ' value, CType(Nothing, Integer) yields 0, which cannot be told apart from a real zero.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub setSAMPLE_MASTER_searchMasterIdx_UpdateAsync(ByVal strSample_m_idx As String, ByVal strSearch_m_idx As String, ByVal wk_UserID As String)
        ' Forwards with userState Nothing, so the completion event reports UserState Nothing.
        ' Overlapping calls of this operation then cannot be told apart by their state.
        Me.setSAMPLE_MASTER_searchMasterIdx_UpdateAsync(strSample_m_idx, strSearch_m_idx, wk_UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setSAMPLE_MASTER_searchMasterIdx_UpdateAsync(ByVal strSample_m_idx As String, ByVal strSearch_m_idx As String, ByVal wk_UserID As String, ByVal userState As Object)
        ' The callback delegate is created on first use and kept in this field. Every later
        ' asynchronous call on the same proxy instance reuses that one delegate.
        If (Me.setSAMPLE_MASTER_searchMasterIdx_UpdateOperationCompleted Is Nothing) Then
            Me.setSAMPLE_MASTER_searchMasterIdx_UpdateOperationCompleted = AddressOf Me.OnsetSAMPLE_MASTER_searchMasterIdx_UpdateOperationCompleted
        End If
        ' Returns at once while the request runs in the background, and
        ' OnsetSAMPLE_MASTER_searchMasterIdx_UpdateOperationCompleted receives the outcome.
        ' userState comes back in the event arguments and is the token CancelAsync takes to cancel
        ' this call.
        Me.InvokeAsync("setSAMPLE_MASTER_searchMasterIdx_Update", New Object() {strSample_m_idx, strSearch_m_idx, wk_UserID}, Me.setSAMPLE_MASTER_searchMasterIdx_UpdateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the search-master index update. The Integer result stays inside
    ''' invokeArgs.Results, and subscribers read it from the typed event arguments rather than here.
    ''' </summary>
    Private Sub OnsetSAMPLE_MASTER_searchMasterIdx_UpdateOperationCompleted(ByVal arg As Object)
        ' Skips all work when nobody listens, as the grid-data handler does.
        If (Not (Me.setSAMPLE_MASTER_searchMasterIdx_UpdateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setSAMPLE_MASTER_searchMasterIdx_UpdateCompleted(Me, New setSAMPLE_MASTER_searchMasterIdx_UpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setSAMPLE_MASTER_Name_Update", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setSAMPLE_MASTER_Name_Update(ByVal strSample_m_idx As String, ByVal s_name As String, ByVal wk_UserID As String) As Integer
        ' s_name is the second wrapped element, between the sample index and the user id. Swapping
        ' positions in the array would send the name in the index slot, because elements map to
        ' parameters by position.
        Dim results() As Object = Me.Invoke("setSAMPLE_MASTER_Name_Update", New Object() {strSample_m_idx, s_name, wk_UserID})
        ' Same Integer unwrap as the index update, so an empty reply also reads as 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub setSAMPLE_MASTER_Name_UpdateAsync(ByVal strSample_m_idx As String, ByVal s_name As String, ByVal wk_UserID As String)
        ' Overload without state; it passes Nothing as userState to the four-argument form.
        Me.setSAMPLE_MASTER_Name_UpdateAsync(strSample_m_idx, s_name, wk_UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setSAMPLE_MASTER_Name_UpdateAsync(ByVal strSample_m_idx As String, ByVal s_name As String, ByVal wk_UserID As String, ByVal userState As Object)
        ' Lazily binds OnsetSAMPLE_MASTER_Name_UpdateOperationCompleted once per proxy instance.
        If (Me.setSAMPLE_MASTER_Name_UpdateOperationCompleted Is Nothing) Then
            Me.setSAMPLE_MASTER_Name_UpdateOperationCompleted = AddressOf Me.OnsetSAMPLE_MASTER_Name_UpdateOperationCompleted
        End If
        ' The operation name string and argument order here must stay identical to those in the
        ' blocking setSAMPLE_MASTER_Name_Update. Otherwise the asynchronous path would call a
        ' different method or misplace values.
        Me.InvokeAsync("setSAMPLE_MASTER_Name_Update", New Object() {strSample_m_idx, s_name, wk_UserID}, Me.setSAMPLE_MASTER_Name_UpdateOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetSAMPLE_MASTER_Name_UpdateOperationCompleted(ByVal arg As Object)
        ' Drops the result silently if no handler is attached to
        ' setSAMPLE_MASTER_Name_UpdateCompleted.
        If (Not (Me.setSAMPLE_MASTER_Name_UpdateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState pass through untouched. A failed update surfaces only
            ' through the event arguments, never as an exception thrown here.
            RaiseEvent setSAMPLE_MASTER_Name_UpdateCompleted(Me, New setSAMPLE_MASTER_Name_UpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getTonerTabControlToStepIdx", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getTonerTabControlToStepIdx(ByVal Search_idx As String, ByVal Sample_m_idx As String) As System.Data.DataTable
        ' The reply is deserialized into a DataTable. Its columns and rows are whatever the
        ' service sends, and this proxy checks neither.
        Dim results() As Object = Me.Invoke("getTonerTabControlToStepIdx", New Object() {Search_idx, Sample_m_idx})
        ' CType passes Nothing through unchanged, so a caller must test the table for Nothing
        ' before reading Rows. A reply of another type throws InvalidCastException.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTonerTabControlToStepIdxAsync(ByVal Search_idx As String, ByVal Sample_m_idx As String)
        ' Delegates with Nothing as userState, mirroring the other stateless overloads.
        Me.getTonerTabControlToStepIdxAsync(Search_idx, Sample_m_idx, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTonerTabControlToStepIdxAsync(ByVal Search_idx As String, ByVal Sample_m_idx As String, ByVal userState As Object)
        ' One delegate per operation field: a fresh delegate is never created once this field is
        ' set.
        If (Me.getTonerTabControlToStepIdxOperationCompleted Is Nothing) Then
            Me.getTonerTabControlToStepIdxOperationCompleted = AddressOf Me.OngetTonerTabControlToStepIdxOperationCompleted
        End If
        ' Sends Search_idx then Sample_m_idx, the same order as the blocking
        ' getTonerTabControlToStepIdx.
        Me.InvokeAsync("getTonerTabControlToStepIdx", New Object() {Search_idx, Sample_m_idx}, Me.getTonerTabControlToStepIdxOperationCompleted, userState)
    End Sub
    
    Private Sub OngetTonerTabControlToStepIdxOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the DataTable held in invokeArgs.Results is discarded.
        If (Not (Me.getTonerTabControlToStepIdxCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the raw Results array wrapped in
            ' getTonerTabControlToStepIdxCompletedEventArgs. That class, not this handler, does
            ' any DataTable cast.
            RaiseEvent getTonerTabControlToStepIdxCompleted(Me, New getTonerTabControlToStepIdxCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getTonerTabControlToStepItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getTonerTabControlToStepItem(ByVal Search_idx As String, ByVal Sample_m_idx As String, ByVal strStep As String) As System.Data.DataTable
        ' strStep is the third argument here. getTonerTabControlToStepItemDetail takes it first,
        ' so each array follows its own method's parameter list.
        Dim results() As Object = Me.Invoke("getTonerTabControlToStepItem", New Object() {Search_idx, Sample_m_idx, strStep})
        ' Nothing comes back as Nothing, and callers must handle a missing table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTonerTabControlToStepItemAsync(ByVal Search_idx As String, ByVal Sample_m_idx As String, ByVal strStep As String)
        ' Stateless form; completion reports UserState Nothing.
        Me.getTonerTabControlToStepItemAsync(Search_idx, Sample_m_idx, strStep, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTonerTabControlToStepItemAsync(ByVal Search_idx As String, ByVal Sample_m_idx As String, ByVal strStep As String, ByVal userState As Object)
        ' Lazily caches OngetTonerTabControlToStepItemOperationCompleted so repeated calls share
        ' it.
        If (Me.getTonerTabControlToStepItemOperationCompleted Is Nothing) Then
            Me.getTonerTabControlToStepItemOperationCompleted = AddressOf Me.OngetTonerTabControlToStepItemOperationCompleted
        End If
        ' The array repeats the three values in declared order, matching the blocking call above.
        Me.InvokeAsync("getTonerTabControlToStepItem", New Object() {Search_idx, Sample_m_idx, strStep}, Me.getTonerTabControlToStepItemOperationCompleted, userState)
    End Sub
    
    Private Sub OngetTonerTabControlToStepItemOperationCompleted(ByVal arg As Object)
        ' No handler means no event and no record of errors from this request.
        If (Not (Me.getTonerTabControlToStepItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors and cancellation reach subscribers only through these event arguments.
            RaiseEvent getTonerTabControlToStepItemCompleted(Me, New getTonerTabControlToStepItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getTonerTabControlToStep", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getTonerTabControlToStep(ByVal Search_idx As String, ByVal Sample_m_idx As String) As System.Data.DataTable
        ' Same parameters as getTonerTabControlToStepIdx but a different web method. The name
        ' string alone decides which service operation runs.
        Dim results() As Object = Me.Invoke("getTonerTabControlToStep", New Object() {Search_idx, Sample_m_idx})
        ' Unwraps element 0 as a DataTable, and a missing result stays Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTonerTabControlToStepAsync(ByVal Search_idx As String, ByVal Sample_m_idx As String)
        ' Passes Nothing as userState.
        Me.getTonerTabControlToStepAsync(Search_idx, Sample_m_idx, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTonerTabControlToStepAsync(ByVal Search_idx As String, ByVal Sample_m_idx As String, ByVal userState As Object)
        ' Binds the completion handler only on the first asynchronous call of this operation.
        If (Me.getTonerTabControlToStepOperationCompleted Is Nothing) Then
            Me.getTonerTabControlToStepOperationCompleted = AddressOf Me.OngetTonerTabControlToStepOperationCompleted
        End If
        ' The request is queued and this method returns before any reply.
        Me.InvokeAsync("getTonerTabControlToStep", New Object() {Search_idx, Sample_m_idx}, Me.getTonerTabControlToStepOperationCompleted, userState)
    End Sub
    
    Private Sub OngetTonerTabControlToStepOperationCompleted(ByVal arg As Object)
        ' Checks for subscribers before casting arg, so an unsubscribed proxy does no further
        ' work.
        If (Not (Me.getTonerTabControlToStepCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised through the captured synchronization context, like the other completion
            ' events.
            RaiseEvent getTonerTabControlToStepCompleted(Me, New getTonerTabControlToStepCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getTonerTabControlToStepItemDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getTonerTabControlToStepItemDetail(ByVal strStep As String, ByVal Sample_m_idx As String, ByVal Search_idx As String) As System.Data.DataTable
        ' Values are listed as step, sample index, search index, mirroring this function's own
        ' signature. Code moving from the Item variant must reorder its arguments to match.
        Dim results() As Object = Me.Invoke("getTonerTabControlToStepItemDetail", New Object() {strStep, Sample_m_idx, Search_idx})
        ' A Nothing reply gives Nothing, and a value that is not a DataTable throws on the cast.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTonerTabControlToStepItemDetailAsync(ByVal strStep As String, ByVal Sample_m_idx As String, ByVal Search_idx As String)
        ' Stateless overload; callers needing to tell calls apart must use the four-argument form.
        Me.getTonerTabControlToStepItemDetailAsync(strStep, Sample_m_idx, Search_idx, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTonerTabControlToStepItemDetailAsync(ByVal strStep As String, ByVal Sample_m_idx As String, ByVal Search_idx As String, ByVal userState As Object)
        ' Lazily creates the delegate for OngetTonerTabControlToStepItemDetailOperationCompleted.
        If (Me.getTonerTabControlToStepItemDetailOperationCompleted Is Nothing) Then
            Me.getTonerTabControlToStepItemDetailOperationCompleted = AddressOf Me.OngetTonerTabControlToStepItemDetailOperationCompleted
        End If
        ' Keeps strStep first, consistent with the blocking call.
        Me.InvokeAsync("getTonerTabControlToStepItemDetail", New Object() {strStep, Sample_m_idx, Search_idx}, Me.getTonerTabControlToStepItemDetailOperationCompleted, userState)
    End Sub
    
    Private Sub OngetTonerTabControlToStepItemDetailOperationCompleted(ByVal arg As Object)
        ' Without a handler, the reply and any fault are dropped.
        If (Not (Me.getTonerTabControlToStepItemDetailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getTonerTabControlToStepItemDetailCompleted(Me, New getTonerTabControlToStepItemDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setDPI_AUTO_SAMPLE_SEARCH_ALL_Delete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setDPI_AUTO_SAMPLE_SEARCH_ALL_Delete(ByVal strIdxs As String, ByVal wk_UserID As String) As Integer
        ' strIdxs is sent as one string element, and the proxy neither parses nor validates it. An
        ' empty or Nothing value reaches the serializer unchanged, and its meaning is up to the
        ' service.
        Dim results() As Object = Me.Invoke("setDPI_AUTO_SAMPLE_SEARCH_ALL_Delete", New Object() {strIdxs, wk_UserID})
        ' The Integer comes straight from the reply, and nothing here checks it. A missing value
        ' reads as 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_ALL_DeleteAsync(ByVal strIdxs As String, ByVal wk_UserID As String)
        ' Delegates with Nothing as userState.
        Me.setDPI_AUTO_SAMPLE_SEARCH_ALL_DeleteAsync(strIdxs, wk_UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_ALL_DeleteAsync(ByVal strIdxs As String, ByVal wk_UserID As String, ByVal userState As Object)
        ' Caches the callback once so repeated delete requests share one delegate.
        If (Me.setDPI_AUTO_SAMPLE_SEARCH_ALL_DeleteOperationCompleted Is Nothing) Then
            Me.setDPI_AUTO_SAMPLE_SEARCH_ALL_DeleteOperationCompleted = AddressOf Me.OnsetDPI_AUTO_SAMPLE_SEARCH_ALL_DeleteOperationCompleted
        End If
        ' Each asynchronous delete is a separate request. When several deletes are issued back to
        ' back, their Completed events may arrive in any order, so a caller that needs one delete
        ' to finish before the next must chain them in the handlers.
        Me.InvokeAsync("setDPI_AUTO_SAMPLE_SEARCH_ALL_Delete", New Object() {strIdxs, wk_UserID}, Me.setDPI_AUTO_SAMPLE_SEARCH_ALL_DeleteOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetDPI_AUTO_SAMPLE_SEARCH_ALL_DeleteOperationCompleted(ByVal arg As Object)
        ' If nobody subscribes, a failed delete is never reported.
        If (Not (Me.setDPI_AUTO_SAMPLE_SEARCH_ALL_DeleteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Integer result, error and cancel flag travel together in the typed arguments.
            RaiseEvent setDPI_AUTO_SAMPLE_SEARCH_ALL_DeleteCompleted(Me, New setDPI_AUTO_SAMPLE_SEARCH_ALL_DeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Delete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Delete(ByVal strIdxs As String, ByVal wk_UserID As String) As Integer
        ' Same two-parameter shape as the ALL delete. Only the name string selects which service
        ' operation runs.
        Dim results() As Object = Me.Invoke("setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Delete", New Object() {strIdxs, wk_UserID})
        ' An empty reply reads as 0, like the other Integer calls.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_DETAILS_DeleteAsync(ByVal strIdxs As String, ByVal wk_UserID As String)
        ' Forwards with userState Nothing.
        Me.setDPI_AUTO_SAMPLE_SEARCH_DETAILS_DeleteAsync(strIdxs, wk_UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_DETAILS_DeleteAsync(ByVal strIdxs As String, ByVal wk_UserID As String, ByVal userState As Object)
        ' One delegate per proxy instance for this operation.
        If (Me.setDPI_AUTO_SAMPLE_SEARCH_DETAILS_DeleteOperationCompleted Is Nothing) Then
            Me.setDPI_AUTO_SAMPLE_SEARCH_DETAILS_DeleteOperationCompleted = AddressOf Me.OnsetDPI_AUTO_SAMPLE_SEARCH_DETAILS_DeleteOperationCompleted
        End If
        ' The name string must stay in step with the blocking method's attribute and name.
        Me.InvokeAsync("setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Delete", New Object() {strIdxs, wk_UserID}, Me.setDPI_AUTO_SAMPLE_SEARCH_DETAILS_DeleteOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetDPI_AUTO_SAMPLE_SEARCH_DETAILS_DeleteOperationCompleted(ByVal arg As Object)
        ' Unsubscribed proxies discard this completion.
        If (Not (Me.setDPI_AUTO_SAMPLE_SEARCH_DETAILS_DeleteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setDPI_AUTO_SAMPLE_SEARCH_DETAILS_DeleteCompleted(Me, New setDPI_AUTO_SAMPLE_SEARCH_DETAILS_DeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_Delete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_Delete(ByVal strIdxs As String, ByVal wk_UserID As String) As Integer
        ' Sends strIdxs and wk_UserID in declared order and blocks until the reply arrives.
        Dim results() As Object = Me.Invoke("setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_Delete", New Object() {strIdxs, wk_UserID})
        ' The result is 0 when the reply carries no value.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_DeleteAsync(ByVal strIdxs As String, ByVal wk_UserID As String)
        ' Stateless form of the LAB delete.
        Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_DeleteAsync(strIdxs, wk_UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_DeleteAsync(ByVal strIdxs As String, ByVal wk_UserID As String, ByVal userState As Object)
        ' Creates the callback delegate on first use.
        If (Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_DeleteOperationCompleted Is Nothing) Then
            Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_DeleteOperationCompleted = AddressOf Me.OnsetDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_DeleteOperationCompleted
        End If
        ' userState is the handle for CancelAsync and comes back in the event.
        Me.InvokeAsync("setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_Delete", New Object() {strIdxs, wk_UserID}, Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_DeleteOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_DeleteOperationCompleted(ByVal arg As Object)
        ' No handler, no event: the outcome is dropped.
        If (Not (Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_DeleteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completion arguments copy the framework's values unchanged.
            RaiseEvent setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_DeleteCompleted(Me, New setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_DeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setDPI_AUTO_SAMPLE_SEARCH_DETAIL_Delete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setDPI_AUTO_SAMPLE_SEARCH_DETAIL_Delete(ByVal strIdxs As String, ByVal wk_UserID As String) As Integer
        ' Same call shape as the other deletes, with the single index string and the user id.
        Dim results() As Object = Me.Invoke("setDPI_AUTO_SAMPLE_SEARCH_DETAIL_Delete", New Object() {strIdxs, wk_UserID})
        ' Unwraps the first reply element; Nothing becomes 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteAsync(ByVal strIdxs As String, ByVal wk_UserID As String)
        ' Passes Nothing as userState.
        Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteAsync(strIdxs, wk_UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteAsync(ByVal strIdxs As String, ByVal wk_UserID As String, ByVal userState As Object)
        ' Lazy, once-only delegate creation for this operation.
        If (Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteOperationCompleted Is Nothing) Then
            Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteOperationCompleted = AddressOf Me.OnsetDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteOperationCompleted
        End If
        ' Returns immediately, and OnsetDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteOperationCompleted
        ' handles the reply.
        Me.InvokeAsync("setDPI_AUTO_SAMPLE_SEARCH_DETAIL_Delete", New Object() {strIdxs, wk_UserID}, Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteOperationCompleted(ByVal arg As Object)
        ' Skips event construction when nothing is subscribed.
        If (Not (Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteCompleted(Me, New setDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setDPI_AUTO_SAMPLE_SEARCH_MASTER_Delete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setDPI_AUTO_SAMPLE_SEARCH_MASTER_Delete(ByVal strIdxs As String, ByVal wk_UserID As String) As Integer
        ' The search-master delete blocks like the others and throws on a SOAP fault.
        Dim results() As Object = Me.Invoke("setDPI_AUTO_SAMPLE_SEARCH_MASTER_Delete", New Object() {strIdxs, wk_UserID})
        ' An Integer result is returned to the caller without interpretation.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_MASTER_DeleteAsync(ByVal strIdxs As String, ByVal wk_UserID As String)
        ' Stateless overload for the search-master delete.
        Me.setDPI_AUTO_SAMPLE_SEARCH_MASTER_DeleteAsync(strIdxs, wk_UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_MASTER_DeleteAsync(ByVal strIdxs As String, ByVal wk_UserID As String, ByVal userState As Object)
        ' Reuses one cached delegate across calls.
        If (Me.setDPI_AUTO_SAMPLE_SEARCH_MASTER_DeleteOperationCompleted Is Nothing) Then
            Me.setDPI_AUTO_SAMPLE_SEARCH_MASTER_DeleteOperationCompleted = AddressOf Me.OnsetDPI_AUTO_SAMPLE_SEARCH_MASTER_DeleteOperationCompleted
        End If
        ' Argument order matches the blocking setDPI_AUTO_SAMPLE_SEARCH_MASTER_Delete.
        Me.InvokeAsync("setDPI_AUTO_SAMPLE_SEARCH_MASTER_Delete", New Object() {strIdxs, wk_UserID}, Me.setDPI_AUTO_SAMPLE_SEARCH_MASTER_DeleteOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetDPI_AUTO_SAMPLE_SEARCH_MASTER_DeleteOperationCompleted(ByVal arg As Object)
        ' The outcome is dropped when no handler is attached.
        If (Not (Me.setDPI_AUTO_SAMPLE_SEARCH_MASTER_DeleteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setDPI_AUTO_SAMPLE_SEARCH_MASTER_DeleteCompleted(Me, New setDPI_AUTO_SAMPLE_SEARCH_MASTER_DeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setDPI_AUTO_SAMPLE_MASTER_Delete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setDPI_AUTO_SAMPLE_MASTER_Delete(ByVal strIdxs As String, ByVal wk_UserID As String) As Integer
        ' The sample-master delete uses the same two-value request.
        Dim results() As Object = Me.Invoke("setDPI_AUTO_SAMPLE_MASTER_Delete", New Object() {strIdxs, wk_UserID})
        ' As with every Integer call here, an empty reply reads as 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_MASTER_DeleteAsync(ByVal strIdxs As String, ByVal wk_UserID As String)
        ' Delegates with Nothing as userState.
        Me.setDPI_AUTO_SAMPLE_MASTER_DeleteAsync(strIdxs, wk_UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_MASTER_DeleteAsync(ByVal strIdxs As String, ByVal wk_UserID As String, ByVal userState As Object)
        ' Binds OnsetDPI_AUTO_SAMPLE_MASTER_DeleteOperationCompleted once per instance.
        If (Me.setDPI_AUTO_SAMPLE_MASTER_DeleteOperationCompleted Is Nothing) Then
            Me.setDPI_AUTO_SAMPLE_MASTER_DeleteOperationCompleted = AddressOf Me.OnsetDPI_AUTO_SAMPLE_MASTER_DeleteOperationCompleted
        End If
        ' Queues the request and returns without waiting.
        Me.InvokeAsync("setDPI_AUTO_SAMPLE_MASTER_Delete", New Object() {strIdxs, wk_UserID}, Me.setDPI_AUTO_SAMPLE_MASTER_DeleteOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetDPI_AUTO_SAMPLE_MASTER_DeleteOperationCompleted(ByVal arg As Object)
        ' Only an attached handler ever learns the result or error of this delete.
        If (Not (Me.setDPI_AUTO_SAMPLE_MASTER_DeleteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState through unchanged.
            RaiseEvent setDPI_AUTO_SAMPLE_MASTER_DeleteCompleted(Me, New setDPI_AUTO_SAMPLE_MASTER_DeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
