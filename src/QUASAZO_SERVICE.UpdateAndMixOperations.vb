' Exposes a set of remote SOAP operations as methods on a web-service client proxy. These include
' record updates, a step delete, lookups that return a DataTable or DataSet, and two recalculation
' calls. Each operation follows one pattern: a synchronous function packs its arguments into an
' object array in declared order, calls Invoke and casts the first result element. A short Async
' overload forwards with a Nothing user state, and the full Async overload binds a completion
' delegate once and calls InvokeAsync. A private handler then turns the library's completion
' arguments into an operation-specific event, so the delegate fields and the events' backing
' fields are state shared between the Async overloads and the handlers.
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
    
    '''<remarks/>
    Public Overloads Sub setSAMPLE_SEARCH_MASTER_search_d_idx_UpdateAsync(ByVal strSearch_m_idx As String, ByVal strSample_m_idx As String, ByVal strSearch_d_idx As String, ByVal wk_UserID As String, ByVal userState As Object)
        ' The completion delegate is created only on the first asynchronous call of this operation
        ' and is reused for every later call, so all pending calls share one delegate that points
        ' at the private handler below.
        If (Me.setSAMPLE_SEARCH_MASTER_search_d_idx_UpdateOperationCompleted Is Nothing) Then
            Me.setSAMPLE_SEARCH_MASTER_search_d_idx_UpdateOperationCompleted = AddressOf Me.OnsetSAMPLE_SEARCH_MASTER_search_d_idx_UpdateOperationCompleted
        End If
        ' InvokeAsync returns at once; when the response arrives it calls the delegate with
        ' completion arguments carrying the results, any error, the cancel flag and userState
        ' unchanged. The operation name string must match a method of this class, because the
        ' library looks up the SOAP metadata by that name.
        Me.InvokeAsync("setSAMPLE_SEARCH_MASTER_search_d_idx_Update", New Object() {strSearch_m_idx, strSample_m_idx, strSearch_d_idx, wk_UserID}, Me.setSAMPLE_SEARCH_MASTER_search_d_idx_UpdateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous call finishes and converts the library's generic completion
    ''' arguments into this operation's own event arguments.
    ''' </summary>
    Private Sub OnsetSAMPLE_SEARCH_MASTER_search_d_idx_UpdateOperationCompleted(ByVal arg As Object)
        ' Visual Basic keeps an event's handlers in a hidden field named after the event plus
        ' "Event", and that field is Nothing while no handler is attached. In that case the
        ' outcome, including any Error, is dropped and nothing is raised.
        If (Not (Me.setSAMPLE_SEARCH_MASTER_search_d_idx_UpdateCompletedEvent) Is Nothing) Then
            ' The delegate signature types the argument as Object, so it is cast back to the
            ' completion arguments that InvokeAsync supplies.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender is this proxy instance, so one handler can serve several proxies and
            ' still tell them apart.
            RaiseEvent setSAMPLE_SEARCH_MASTER_search_d_idx_UpdateCompleted(Me, New setSAMPLE_SEARCH_MASTER_search_d_idx_UpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setDPI_AUTO_SAMPLE_SEARCH_DETAIL_Update", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setDPI_AUTO_SAMPLE_SEARCH_DETAIL_Update(ByVal Search_idx As String, ByVal Sample_m_idx As String, ByVal tabTonerSelectedIndex As Integer, ByVal arrRdata() As String, ByVal wk_UserID As String) As Integer
        ' Invoke blocks until the reply arrives and serializes the five values as wrapped elements
        ' in this order. It throws instead of returning when the service answers with a SOAP fault
        ' or the transport fails.
        Dim results() As Object = Me.Invoke("setDPI_AUTO_SAMPLE_SEARCH_DETAIL_Update", New Object() {Search_idx, Sample_m_idx, tabTonerSelectedIndex, arrRdata, wk_UserID})
        ' Element 0 of the result array holds the operation's return value. Because Option Strict
        ' is Off, CType converts it at run time: a returned 1 becomes Integer 1, and a Nothing
        ' element becomes 0 rather than raising an error.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_DETAIL_UpdateAsync(ByVal Search_idx As String, ByVal Sample_m_idx As String, ByVal tabTonerSelectedIndex As Integer, ByVal arrRdata() As String, ByVal wk_UserID As String)
        ' Forwards with userState Nothing, which leaves completion handlers no per-call token for
        ' telling overlapping calls of this operation apart.
        Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_UpdateAsync(Search_idx, Sample_m_idx, tabTonerSelectedIndex, arrRdata, wk_UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_DETAIL_UpdateAsync(ByVal Search_idx As String, ByVal Sample_m_idx As String, ByVal tabTonerSelectedIndex As Integer, ByVal arrRdata() As String, ByVal wk_UserID As String, ByVal userState As Object)
        ' The delegate is bound lazily here as well, so calling either Async overload first leaves
        ' the same handler in place.
        If (Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_UpdateOperationCompleted Is Nothing) Then
            Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_UpdateOperationCompleted = AddressOf Me.OnsetDPI_AUTO_SAMPLE_SEARCH_DETAIL_UpdateOperationCompleted
        End If
        ' The array mixes strings, a boxed Integer and a string array, and it must keep the same
        ' order and shape as the synchronous call above so that both paths send identical
        ' requests.
        Me.InvokeAsync("setDPI_AUTO_SAMPLE_SEARCH_DETAIL_Update", New Object() {Search_idx, Sample_m_idx, tabTonerSelectedIndex, arrRdata, wk_UserID}, Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_UpdateOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetDPI_AUTO_SAMPLE_SEARCH_DETAIL_UpdateOperationCompleted(ByVal arg As Object)
        ' With no subscriber, a failed asynchronous update goes unreported, because the Error is
        ' only surfaced through the event.
        If (Not (Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_UpdateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Callers read the outcome from the raised arguments, checking Error and Cancelled
            ' before using any result.
            RaiseEvent setDPI_AUTO_SAMPLE_SEARCH_DETAIL_UpdateCompleted(Me, New setDPI_AUTO_SAMPLE_SEARCH_DETAIL_UpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setDPI_AUTO_SAMPLE_SEARCH_MASTER_Update", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setDPI_AUTO_SAMPLE_SEARCH_MASTER_Update(ByVal Search_idx As String, ByVal Sample_m_idx As String, ByVal arrLAB() As String, ByVal arrCh() As String, ByVal deltaE As String, ByVal wk_UserID As String) As Integer
        ' Six values are sent, two of them string arrays and deltaE a plain string. Reordering
        ' this array would silently pair each value with the wrong request element.
        Dim results() As Object = Me.Invoke("setDPI_AUTO_SAMPLE_SEARCH_MASTER_Update", New Object() {Search_idx, Sample_m_idx, arrLAB, arrCh, deltaE, wk_UserID})
        ' The integer is returned exactly as the service produced it; its meaning as a count or
        ' status code is not interpreted here.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_MASTER_UpdateAsync(ByVal Search_idx As String, ByVal Sample_m_idx As String, ByVal arrLAB() As String, ByVal arrCh() As String, ByVal deltaE As String, ByVal wk_UserID As String)
        ' Forwards with a Nothing user state.
        Me.setDPI_AUTO_SAMPLE_SEARCH_MASTER_UpdateAsync(Search_idx, Sample_m_idx, arrLAB, arrCh, deltaE, wk_UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_MASTER_UpdateAsync(ByVal Search_idx As String, ByVal Sample_m_idx As String, ByVal arrLAB() As String, ByVal arrCh() As String, ByVal deltaE As String, ByVal wk_UserID As String, ByVal userState As Object)
        ' The delegate is checked before it is assigned, so repeated calls do not rebind it or
        ' allocate a new one.
        If (Me.setDPI_AUTO_SAMPLE_SEARCH_MASTER_UpdateOperationCompleted Is Nothing) Then
            Me.setDPI_AUTO_SAMPLE_SEARCH_MASTER_UpdateOperationCompleted = AddressOf Me.OnsetDPI_AUTO_SAMPLE_SEARCH_MASTER_UpdateOperationCompleted
        End If
        ' The userState argument travels untouched to the completion handler and is the only way
        ' to match a completion to the call that started it.
        Me.InvokeAsync("setDPI_AUTO_SAMPLE_SEARCH_MASTER_Update", New Object() {Search_idx, Sample_m_idx, arrLAB, arrCh, deltaE, wk_UserID}, Me.setDPI_AUTO_SAMPLE_SEARCH_MASTER_UpdateOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetDPI_AUTO_SAMPLE_SEARCH_MASTER_UpdateOperationCompleted(ByVal arg As Object)
        ' The event is raised only when at least one handler is attached.
        If (Not (Me.setDPI_AUTO_SAMPLE_SEARCH_MASTER_UpdateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass straight into the operation-specific
            ' arguments without any inspection here.
            RaiseEvent setDPI_AUTO_SAMPLE_SEARCH_MASTER_UpdateCompleted(Me, New setDPI_AUTO_SAMPLE_SEARCH_MASTER_UpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_Update", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_Update(ByVal Search_idx As String, ByVal Sample_m_idx As String, ByVal arrLAB() As String, ByVal tabToner As String, ByVal wk_UserID As String) As Integer
        ' tabToner is sent as a String here, whereas the detail update above sends an Integer
        ' index, so callers must supply the type this signature expects.
        Dim results() As Object = Me.Invoke("setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_Update", New Object() {Search_idx, Sample_m_idx, arrLAB, tabToner, wk_UserID})
        ' A Nothing result element converts to 0, the same as a service that returns 0, so the two
        ' cases cannot be distinguished at this point.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_UpdateAsync(ByVal Search_idx As String, ByVal Sample_m_idx As String, ByVal arrLAB() As String, ByVal tabToner As String, ByVal wk_UserID As String)
        ' Forwards with a Nothing user state.
        Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_UpdateAsync(Search_idx, Sample_m_idx, arrLAB, tabToner, wk_UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_UpdateAsync(ByVal Search_idx As String, ByVal Sample_m_idx As String, ByVal arrLAB() As String, ByVal tabToner As String, ByVal wk_UserID As String, ByVal userState As Object)
        If (Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_UpdateOperationCompleted Is Nothing) Then
            ' The handler is bound once and reused for every later call of this operation.
            Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_UpdateOperationCompleted = AddressOf Me.OnsetDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_UpdateOperationCompleted
        End If
        ' The argument order here must match the synchronous call's array, since both describe the
        ' same request.
        Me.InvokeAsync("setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_Update", New Object() {Search_idx, Sample_m_idx, arrLAB, tabToner, wk_UserID}, Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_UpdateOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_UpdateOperationCompleted(ByVal arg As Object)
        ' When nothing is subscribed, the completion is dropped.
        If (Not (Me.setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_UpdateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender passed to handlers is this proxy instance.
            RaiseEvent setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_UpdateCompleted(Me, New setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_UpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_Delete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_Delete(ByVal Search_idx As String, ByVal Sample_m_idx As String, ByVal TonerIndex As String, ByVal wk_UserID As String) As Integer
        ' All four values are strings, including TonerIndex, so a numeric index must be converted
        ' to text by the caller before it is passed.
        Dim results() As Object = Me.Invoke("setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_Delete", New Object() {Search_idx, Sample_m_idx, TonerIndex, wk_UserID})
        ' The result is cast to Integer as the other update calls do; a fault surfaces as an
        ' exception from Invoke rather than as a special return value.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_DeleteAsync(ByVal Search_idx As String, ByVal Sample_m_idx As String, ByVal TonerIndex As String, ByVal wk_UserID As String)
        ' Forwards with a Nothing user state.
        Me.setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_DeleteAsync(Search_idx, Sample_m_idx, TonerIndex, wk_UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_DeleteAsync(ByVal Search_idx As String, ByVal Sample_m_idx As String, ByVal TonerIndex As String, ByVal wk_UserID As String, ByVal userState As Object)
        If (Me.setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_DeleteOperationCompleted Is Nothing) Then
            ' The lazy binding keeps one delegate per proxy instance for this operation.
            Me.setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_DeleteOperationCompleted = AddressOf Me.OnsetDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_DeleteOperationCompleted
        End If
        ' The call is queued and this method returns before the delete has run on the service
        ' side.
        Me.InvokeAsync("setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_Delete", New Object() {Search_idx, Sample_m_idx, TonerIndex, wk_UserID}, Me.setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_DeleteOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_DeleteOperationCompleted(ByVal arg As Object)
        ' The delete outcome reaches callers only through the event, so it is lost when no handler
        ' is attached.
        If (Not (Me.setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_DeleteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion arguments are forwarded unchanged to the operation-specific event
            ' arguments.
            RaiseEvent setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_DeleteCompleted(Me, New setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_DeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getGravity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getGravity(ByVal strPaintTy As String, ByVal strTonerCd As String) As System.Data.DataTable
        ' Two strings select the row or rows on the service side, and the reply is deserialized
        ' into a DataTable.
        Dim results() As Object = Me.Invoke("getGravity", New Object() {strPaintTy, strTonerCd})
        ' CType on a reference type passes Nothing through, so a missing table comes back as
        ' Nothing and callers must check for it before reading rows.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getGravityAsync(ByVal strPaintTy As String, ByVal strTonerCd As String)
        ' Forwards with a Nothing user state.
        Me.getGravityAsync(strPaintTy, strTonerCd, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getGravityAsync(ByVal strPaintTy As String, ByVal strTonerCd As String, ByVal userState As Object)
        If (Me.getGravityOperationCompleted Is Nothing) Then
            ' The handler is bound on the first asynchronous lookup only.
            Me.getGravityOperationCompleted = AddressOf Me.OngetGravityOperationCompleted
        End If
        ' The lookup arguments are packed in the same order as the synchronous version.
        Me.InvokeAsync("getGravity", New Object() {strPaintTy, strTonerCd}, Me.getGravityOperationCompleted, userState)
    End Sub
    
    Private Sub OngetGravityOperationCompleted(ByVal arg As Object)
        ' A finished lookup is reported only when getGravityCompleted has a subscriber.
        If (Not (Me.getGravityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataTable stays inside Results until the handler reads it from the event
            ' arguments.
            RaiseEvent getGravityCompleted(Me, New getGravityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getColorMixHeaderData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getColorMixHeaderData(ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String) As System.Data.DataTable
        ' The formula code and the paint type are sent in that order; swapping them changes which
        ' record the service reads.
        Dim results() As Object = Me.Invoke("getColorMixHeaderData", New Object() {wk_FormulaCode, wk_PaintTy})
        ' Casts the first element to DataTable; a Nothing element returns Nothing, and any other
        ' type throws InvalidCastException.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getColorMixHeaderDataAsync(ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String)
        ' Forwards with a Nothing user state.
        Me.getColorMixHeaderDataAsync(wk_FormulaCode, wk_PaintTy, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getColorMixHeaderDataAsync(ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String, ByVal userState As Object)
        If (Me.getColorMixHeaderDataOperationCompleted Is Nothing) Then
            ' The delegate is bound once and reused.
            Me.getColorMixHeaderDataOperationCompleted = AddressOf Me.OngetColorMixHeaderDataOperationCompleted
        End If
        ' The call is queued, and the result arrives later through the completion handler.
        Me.InvokeAsync("getColorMixHeaderData", New Object() {wk_FormulaCode, wk_PaintTy}, Me.getColorMixHeaderDataOperationCompleted, userState)
    End Sub
    
    Private Sub OngetColorMixHeaderDataOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no handler is attached.
        If (Not (Me.getColorMixHeaderDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged.
            RaiseEvent getColorMixHeaderDataCompleted(Me, New getColorMixHeaderDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getConTainer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getConTainer(ByVal srcTable As String, ByVal wk_UserID As String) As System.Data.DataSet
        ' Unlike the table lookups above, this operation returns a whole DataSet, which may hold
        ' several tables; srcTable is sent as an ordinary string argument.
        Dim results() As Object = Me.Invoke("getConTainer", New Object() {srcTable, wk_UserID})
        ' A Nothing element yields Nothing, so callers must check for it before indexing Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getConTainerAsync(ByVal srcTable As String, ByVal wk_UserID As String)
        ' Forwards with a Nothing user state.
        Me.getConTainerAsync(srcTable, wk_UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getConTainerAsync(ByVal srcTable As String, ByVal wk_UserID As String, ByVal userState As Object)
        If (Me.getConTainerOperationCompleted Is Nothing) Then
            ' The handler is bound lazily, on the first asynchronous call.
            Me.getConTainerOperationCompleted = AddressOf Me.OngetConTainerOperationCompleted
        End If
        ' The two arguments are sent in the same order as in getConTainer.
        Me.InvokeAsync("getConTainer", New Object() {srcTable, wk_UserID}, Me.getConTainerOperationCompleted, userState)
    End Sub
    
    Private Sub OngetConTainerOperationCompleted(ByVal arg As Object)
        ' Completion is reported only to attached handlers.
        If (Not (Me.getConTainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSet is handed over inside Results, together with the error and cancel state.
            RaiseEvent getConTainerCompleted(Me, New getConTainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getToner", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getToner(ByVal srcTable As String, ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String) As System.Data.DataSet
        ' Three strings go out in this order, and the reply is deserialized into a DataSet.
        Dim results() As Object = Me.Invoke("getToner", New Object() {srcTable, wk_FormulaCode, wk_PaintTy})
        ' The first result element is cast to DataSet; Nothing passes through unchanged.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTonerAsync(ByVal srcTable As String, ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String)
        ' Forwards with a Nothing user state.
        Me.getTonerAsync(srcTable, wk_FormulaCode, wk_PaintTy, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTonerAsync(ByVal srcTable As String, ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String, ByVal userState As Object)
        If (Me.getTonerOperationCompleted Is Nothing) Then
            ' The delegate is created once per proxy instance and kept.
            Me.getTonerOperationCompleted = AddressOf Me.OngetTonerOperationCompleted
        End If
        ' The asynchronous request carries the same three values as the synchronous one.
        Me.InvokeAsync("getToner", New Object() {srcTable, wk_FormulaCode, wk_PaintTy}, Me.getTonerOperationCompleted, userState)
    End Sub
    
    Private Sub OngetTonerOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the result of the call is discarded.
        If (Not (Me.getTonerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender is this proxy, and the arguments are passed through unchanged.
            RaiseEvent getTonerCompleted(Me, New getTonerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getTotalRate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getTotalRate(ByVal srcTable As String, ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String) As System.Data.DataSet
        ' Takes the same three argument types as getToner but targets a different service
        ' operation, so the name string decides which one runs.
        Dim results() As Object = Me.Invoke("getTotalRate", New Object() {srcTable, wk_FormulaCode, wk_PaintTy})
        ' The DataSet is returned exactly as deserialized, with Nothing passing through.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTotalRateAsync(ByVal srcTable As String, ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String)
        ' Forwards with a Nothing user state.
        Me.getTotalRateAsync(srcTable, wk_FormulaCode, wk_PaintTy, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTotalRateAsync(ByVal srcTable As String, ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String, ByVal userState As Object)
        If (Me.getTotalRateOperationCompleted Is Nothing) Then
            ' The handler is bound on the first asynchronous call only.
            Me.getTotalRateOperationCompleted = AddressOf Me.OngetTotalRateOperationCompleted
        End If
        ' The argument order mirrors the synchronous call.
        Me.InvokeAsync("getTotalRate", New Object() {srcTable, wk_FormulaCode, wk_PaintTy}, Me.getTotalRateOperationCompleted, userState)
    End Sub
    
    Private Sub OngetTotalRateOperationCompleted(ByVal arg As Object)
        ' The event is raised only when it has handlers.
        If (Not (Me.getTotalRateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion fields are forwarded without inspection.
            RaiseEvent getTotalRateCompleted(Me, New getTotalRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getTonerName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getTonerName(ByVal wk_UserID As String, ByVal toner As String) As System.Data.DataTable
        ' The user ID comes first and the toner second here, the reverse of getUnitprice's
        ' trailing pair, so the two orders must not be mixed up.
        Dim results() As Object = Me.Invoke("getTonerName", New Object() {wk_UserID, toner})
        ' A DataTable result; Nothing is returned when the service sends no table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTonerNameAsync(ByVal wk_UserID As String, ByVal toner As String)
        ' Forwards with a Nothing user state.
        Me.getTonerNameAsync(wk_UserID, toner, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTonerNameAsync(ByVal wk_UserID As String, ByVal toner As String, ByVal userState As Object)
        If (Me.getTonerNameOperationCompleted Is Nothing) Then
            ' The delegate is bound once and reused.
            Me.getTonerNameOperationCompleted = AddressOf Me.OngetTonerNameOperationCompleted
        End If
        ' The two strings keep the same order as the synchronous call.
        Me.InvokeAsync("getTonerName", New Object() {wk_UserID, toner}, Me.getTonerNameOperationCompleted, userState)
    End Sub
    
    Private Sub OngetTonerNameOperationCompleted(ByVal arg As Object)
        ' Completion is dropped when no handler is attached.
        If (Not (Me.getTonerNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raised arguments carry the table, the error, the cancel flag and the caller's
            ' state.
            RaiseEvent getTonerNameCompleted(Me, New getTonerNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getUnitprice", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getUnitprice(ByVal srcTable As String, ByVal wk_UserID As String, ByVal toner As String) As System.Data.DataSet
        ' srcTable, the user ID and the toner are sent in this order, and the reply is
        ' deserialized into a DataSet.
        Dim results() As Object = Me.Invoke("getUnitprice", New Object() {srcTable, wk_UserID, toner})
        ' The first element is cast to DataSet, and Nothing stays Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getUnitpriceAsync(ByVal srcTable As String, ByVal wk_UserID As String, ByVal toner As String)
        ' Forwards with a Nothing user state.
        Me.getUnitpriceAsync(srcTable, wk_UserID, toner, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getUnitpriceAsync(ByVal srcTable As String, ByVal wk_UserID As String, ByVal toner As String, ByVal userState As Object)
        If (Me.getUnitpriceOperationCompleted Is Nothing) Then
            ' The handler is bound lazily, on the first asynchronous call.
            Me.getUnitpriceOperationCompleted = AddressOf Me.OngetUnitpriceOperationCompleted
        End If
        ' The request carries the same values in the same order as the synchronous call.
        Me.InvokeAsync("getUnitprice", New Object() {srcTable, wk_UserID, toner}, Me.getUnitpriceOperationCompleted, userState)
    End Sub
    
    Private Sub OngetUnitpriceOperationCompleted(ByVal arg As Object)
        ' The event is raised only when it has subscribers.
        If (Not (Me.getUnitpriceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The fields are forwarded unchanged to getUnitpriceCompleted.
            RaiseEvent getUnitpriceCompleted(Me, New getUnitpriceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setReCalculation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setReCalculation(ByVal strPrice As String, ByVal strCanSize As String, ByVal wk_UserID As String) As Integer
        ' Price and can size are sent as strings, so any numeric formatting is the caller's job;
        ' the service returns an Integer.
        Dim results() As Object = Me.Invoke("setReCalculation", New Object() {strPrice, strCanSize, wk_UserID})
        ' As with the other Integer calls, a Nothing element converts to 0 under Option Strict
        ' Off.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub setReCalculationAsync(ByVal strPrice As String, ByVal strCanSize As String, ByVal wk_UserID As String)
        ' Forwards with a Nothing user state.
        Me.setReCalculationAsync(strPrice, strCanSize, wk_UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setReCalculationAsync(ByVal strPrice As String, ByVal strCanSize As String, ByVal wk_UserID As String, ByVal userState As Object)
        If (Me.setReCalculationOperationCompleted Is Nothing) Then
            ' The delegate is bound once per proxy instance.
            Me.setReCalculationOperationCompleted = AddressOf Me.OnsetReCalculationOperationCompleted
        End If
        ' The asynchronous request uses the same three arguments in the same order.
        Me.InvokeAsync("setReCalculation", New Object() {strPrice, strCanSize, wk_UserID}, Me.setReCalculationOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetReCalculationOperationCompleted(ByVal arg As Object)
        ' Without a handler, both the result and any error are dropped.
        If (Not (Me.setReCalculationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion fields pass through to the operation-specific event arguments.
            RaiseEvent setReCalculationCompleted(Me, New setReCalculationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setReCaculrateAdd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setReCaculrateAdd(ByVal strPrice As String, ByVal SelTonerCd As String, ByVal wk_UserID As String) As Integer
        ' setReCaculrateAdd is a separate service operation from setReCalculation; it takes a
        ' toner code where setReCalculation takes a can size.
        Dim results() As Object = Me.Invoke("setReCaculrateAdd", New Object() {strPrice, SelTonerCd, wk_UserID})
        ' Returns the first result element converted to Integer.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub setReCaculrateAddAsync(ByVal strPrice As String, ByVal SelTonerCd As String, ByVal wk_UserID As String)
        ' Forwards with a Nothing user state.
        Me.setReCaculrateAddAsync(strPrice, SelTonerCd, wk_UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setReCaculrateAddAsync(ByVal strPrice As String, ByVal SelTonerCd As String, ByVal wk_UserID As String, ByVal userState As Object)
        If (Me.setReCaculrateAddOperationCompleted Is Nothing) Then
            ' The handler is bound on the first asynchronous call and kept afterwards.
            Me.setReCaculrateAddOperationCompleted = AddressOf Me.OnsetReCaculrateAddOperationCompleted
        End If
        ' The operation name string must match this class's setReCaculrateAdd method exactly,
        ' spelling included, for the library to find the SOAP metadata.
        Me.InvokeAsync("setReCaculrateAdd", New Object() {strPrice, SelTonerCd, wk_UserID}, Me.setReCaculrateAddOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetReCaculrateAddOperationCompleted(ByVal arg As Object)
        ' The event fires only when a handler is attached.
        If (Not (Me.setReCaculrateAddCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender is this proxy, and the completion data is forwarded unchanged.
            RaiseEvent setReCaculrateAddCompleted(Me, New setReCaculrateAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
