' Client-side SOAP operations for a sample and correction web service. Each remote operation is a
' blocking function that calls the base class Invoke and casts the first returned element. Each
' also has Async overloads that start the same call without blocking. An Async overload without
' userState forwards Nothing to the overload that takes one, and that overload creates a callback
' delegate on first use, stores it in a per-operation field and passes it to InvokeAsync. When a
' call finishes, the callback wraps the InvokeCompletedEventArgs into an operation-specific
' event-args object and raises the matching Completed event, only if a handler is attached.
' Operation-name strings, parameter order and parameter names together decide the SOAP message, so
' they must stay aligned with the service contract.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class QUASAZO_SERVICE
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts the Trial search without blocking. The sample index comes first here, while
    ''' setCorrectDETAILS_Delete and several other set operations take the search index first, so
    ''' check argument order per operation. userState identifies the call in the completion event.
    ''' The base InvokeAsync throws ArgumentException for a non-Nothing userState already used by a
    ''' pending call, so concurrent calls need distinct tokens or Nothing.
    ''' </summary>
    Public Overloads Sub getDPI_AUTO_SAMPLE_SEARCH_TrialAsync(ByVal strSample_m_idx As String, ByVal nSearch_idx As String, ByVal strMixCd As String, ByVal strPType As String, ByVal userState As Object)
        ' The delegate is built only on the first call and kept in the field, so later calls reuse
        ' the same instance instead of allocating a new one.
        If (Me.getDPI_AUTO_SAMPLE_SEARCH_TrialOperationCompleted Is Nothing) Then
            Me.getDPI_AUTO_SAMPLE_SEARCH_TrialOperationCompleted = AddressOf Me.OngetDPI_AUTO_SAMPLE_SEARCH_TrialOperationCompleted
        End If
        ' The string must equal the name of the attributed synchronous method, because the base
        ' class looks up the SOAP metadata (action, namespaces, parameter types) by that name. The
        ' object array must list values in that method's parameter order. Completion is posted
        ' through the SynchronizationContext captured here, so a call started on a UI thread
        ' raises its event on that thread.
        Me.InvokeAsync("getDPI_AUTO_SAMPLE_SEARCH_Trial", New Object() {strSample_m_idx, nSearch_idx, strMixCd, strPType}, Me.getDPI_AUTO_SAMPLE_SEARCH_TrialOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by the base class when the call ends. arg holds the InvokeCompletedEventArgs that
    ''' InvokeAsync built for this call.
    ''' </summary>
    Private Sub OngetDPI_AUTO_SAMPLE_SEARCH_TrialOperationCompleted(ByVal arg As Object)
        ' getDPI_AUTO_SAMPLE_SEARCH_TrialCompletedEvent is the hidden backing field VB creates for
        ' the event. When no handler is attached, the result is dropped without building event
        ' args, and so is any error.
        If (Not (Me.getDPI_AUTO_SAMPLE_SEARCH_TrialCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. A server fault or
            ' transport failure arrives here in Error instead of being thrown, so handlers must
            ' check Error and Cancelled before using the result.
            RaiseEvent getDPI_AUTO_SAMPLE_SEARCH_TrialCompleted(Me, New getDPI_AUTO_SAMPLE_SEARCH_TrialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal, wrapped: the request body is one element named after the operation in the
    ''' tempuri namespace. Each parameter becomes a child element named exactly like the VB
    ''' parameter, so renaming Sample_m_idx, Search_idx or tabToner changes the XML the service
    ''' receives. The attribute's first argument is sent as the SOAPAction header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getDPI_AUTO_SAMPLE_SEARCH_DETAIL_Trial", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getDPI_AUTO_SAMPLE_SEARCH_DETAIL_Trial(ByVal Sample_m_idx As String, ByVal Search_idx As String, ByVal tabToner As String) As System.Data.DataTable
        ' Blocks the calling thread until the response arrives. A SOAP fault surfaces as
        ' SoapException and a network failure as WebException, both thrown straight to the caller.
        Dim results() As Object = Me.Invoke("getDPI_AUTO_SAMPLE_SEARCH_DETAIL_Trial", New Object() {Sample_m_idx, Search_idx, tabToner})
        ' The response carries its single return value at index 0. If that value is Nothing, the
        ' cast yields Nothing, so callers should test for Nothing before reading rows.
        Return CType(results(0), System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState. The base class accepts Nothing for any number of concurrent
    ''' calls, but it leaves no token to tell their completions apart.
    ''' </summary>
    Public Overloads Sub getDPI_AUTO_SAMPLE_SEARCH_DETAIL_TrialAsync(ByVal Sample_m_idx As String, ByVal Search_idx As String, ByVal tabToner As String)
        Me.getDPI_AUTO_SAMPLE_SEARCH_DETAIL_TrialAsync(Sample_m_idx, Search_idx, tabToner, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the same lazy-delegate pattern as the Trial call. The three values must stay in the
    ''' order Sample_m_idx, Search_idx, tabToner to match the synchronous signature.
    ''' </summary>
    Public Overloads Sub getDPI_AUTO_SAMPLE_SEARCH_DETAIL_TrialAsync(ByVal Sample_m_idx As String, ByVal Search_idx As String, ByVal tabToner As String, ByVal userState As Object)
        If (Me.getDPI_AUTO_SAMPLE_SEARCH_DETAIL_TrialOperationCompleted Is Nothing) Then
            Me.getDPI_AUTO_SAMPLE_SEARCH_DETAIL_TrialOperationCompleted = AddressOf Me.OngetDPI_AUTO_SAMPLE_SEARCH_DETAIL_TrialOperationCompleted
        End If
        Me.InvokeAsync("getDPI_AUTO_SAMPLE_SEARCH_DETAIL_Trial", New Object() {Sample_m_idx, Search_idx, tabToner}, Me.getDPI_AUTO_SAMPLE_SEARCH_DETAIL_TrialOperationCompleted, userState)
    End Sub
    
    Private Sub OngetDPI_AUTO_SAMPLE_SEARCH_DETAIL_TrialOperationCompleted(ByVal arg As Object)
        ' The check on the event's backing field skips all work when nobody listens, so a failed
        ' call with no handler goes unnoticed.
        If (Not (Me.getDPI_AUTO_SAMPLE_SEARCH_DETAIL_TrialCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getDPI_AUTO_SAMPLE_SEARCH_DETAIL_TrialCompleted(Me, New getDPI_AUTO_SAMPLE_SEARCH_DETAIL_TrialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' nSearch_idx, strSample_m_idx, nStep and wk_UserID become the element names on the wire. The
    ''' n prefix does not change the type: every value is sent as a string, so any numeric
    ''' formatting is up to the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setCorrectDETAILS_Delete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setCorrectDETAILS_Delete(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal nStep As String, ByVal wk_UserID As String) As Integer
        Dim results() As Object = Me.Invoke("setCorrectDETAILS_Delete", New Object() {nSearch_idx, strSample_m_idx, nStep, wk_UserID})
        ' Under VB conversion rules, a Nothing first element becomes 0. A returned value that
        ' cannot convert to Integer throws InvalidCastException here.
        Return CType(results(0), Integer)
    End Function
    
    Public Overloads Sub setCorrectDETAILS_DeleteAsync(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal nStep As String, ByVal wk_UserID As String)
        ' Forwards all four values unchanged and adds Nothing as userState.
        Me.setCorrectDETAILS_DeleteAsync(nSearch_idx, strSample_m_idx, nStep, wk_UserID, Nothing)
    End Sub
    
    Public Overloads Sub setCorrectDETAILS_DeleteAsync(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal nStep As String, ByVal wk_UserID As String, ByVal userState As Object)
        If (Me.setCorrectDETAILS_DeleteOperationCompleted Is Nothing) Then
            Me.setCorrectDETAILS_DeleteOperationCompleted = AddressOf Me.OnsetCorrectDETAILS_DeleteOperationCompleted
        End If
        ' Delete sends the search index first and the sample index second. Swapping them still
        ' compiles because both are strings, so this order and the synchronous call's order must
        ' be kept identical.
        Me.InvokeAsync("setCorrectDETAILS_Delete", New Object() {nSearch_idx, strSample_m_idx, nStep, wk_UserID}, Me.setCorrectDETAILS_DeleteOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetCorrectDETAILS_DeleteOperationCompleted(ByVal arg As Object)
        If (Not (Me.setCorrectDETAILS_DeleteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setCorrectDETAILS_DeleteCompleted(Me, New setCorrectDETAILS_DeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The ten string parameters are serialized as child elements in the listed order. MixRate,
    ''' Gravity and nSort are strings on the wire, so decimal separators and number formats reach
    ''' the service exactly as the caller wrote them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setCorrectDETAILS_Insert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setCorrectDETAILS_Insert(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal nStep As String, ByVal TonerCd As String, ByVal MixRate As String, ByVal strMixCd As String, ByVal strPType As String, ByVal nSort As String, ByVal Gravity As String, ByVal wk_UserID As String) As Integer
        ' The object array mirrors the ten-parameter signature one to one. Adding or removing a
        ' parameter means changing this signature, this array and both Async overloads together so
        ' they stay aligned.
        Dim results() As Object = Me.Invoke("setCorrectDETAILS_Insert", New Object() {nSearch_idx, strSample_m_idx, nStep, TonerCd, MixRate, strMixCd, strPType, nSort, Gravity, wk_UserID})
        Return CType(results(0), Integer)
    End Function
    
    Public Overloads Sub setCorrectDETAILS_InsertAsync(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal nStep As String, ByVal TonerCd As String, ByVal MixRate As String, ByVal strMixCd As String, ByVal strPType As String, ByVal nSort As String, ByVal Gravity As String, ByVal wk_UserID As String)
        Me.setCorrectDETAILS_InsertAsync(nSearch_idx, strSample_m_idx, nStep, TonerCd, MixRate, strMixCd, strPType, nSort, Gravity, wk_UserID, Nothing)
    End Sub
    
    Public Overloads Sub setCorrectDETAILS_InsertAsync(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal nStep As String, ByVal TonerCd As String, ByVal MixRate As String, ByVal strMixCd As String, ByVal strPType As String, ByVal nSort As String, ByVal Gravity As String, ByVal wk_UserID As String, ByVal userState As Object)
        If (Me.setCorrectDETAILS_InsertOperationCompleted Is Nothing) Then
            Me.setCorrectDETAILS_InsertOperationCompleted = AddressOf Me.OnsetCorrectDETAILS_InsertOperationCompleted
        End If
        ' This operation has its own callback field, so Insert and Delete calls in flight at the
        ' same time are routed to their own Completed events.
        Me.InvokeAsync("setCorrectDETAILS_Insert", New Object() {nSearch_idx, strSample_m_idx, nStep, TonerCd, MixRate, strMixCd, strPType, nSort, Gravity, wk_UserID}, Me.setCorrectDETAILS_InsertOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetCorrectDETAILS_InsertOperationCompleted(ByVal arg As Object)
        If (Not (Me.setCorrectDETAILS_InsertCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setCorrectDETAILS_InsertCompleted(Me, New setCorrectDETAILS_InsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' arrTargetData is a String array, serialized as a nested list of string elements inside its
    ''' parameter element. The other five values are single strings.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setCorrectDETAIL_Insert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setCorrectDETAIL_Insert(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal txtWeight As String, ByVal arrTargetData() As String, ByVal nStep As String, ByVal wk_UserID As String) As Integer
        ' The array sits at index 3, between txtWeight and nStep, matching the declared parameter
        ' order.
        Dim results() As Object = Me.Invoke("setCorrectDETAIL_Insert", New Object() {nSearch_idx, strSample_m_idx, txtWeight, arrTargetData, nStep, wk_UserID})
        Return CType(results(0), Integer)
    End Function
    
    Public Overloads Sub setCorrectDETAIL_InsertAsync(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal txtWeight As String, ByVal arrTargetData() As String, ByVal nStep As String, ByVal wk_UserID As String)
        Me.setCorrectDETAIL_InsertAsync(nSearch_idx, strSample_m_idx, txtWeight, arrTargetData, nStep, wk_UserID, Nothing)
    End Sub
    
    Public Overloads Sub setCorrectDETAIL_InsertAsync(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal txtWeight As String, ByVal arrTargetData() As String, ByVal nStep As String, ByVal wk_UserID As String, ByVal userState As Object)
        If (Me.setCorrectDETAIL_InsertOperationCompleted Is Nothing) Then
            Me.setCorrectDETAIL_InsertOperationCompleted = AddressOf Me.OnsetCorrectDETAIL_InsertOperationCompleted
        End If
        ' Same six values in the same order as the synchronous call, followed by the callback and
        ' userState.
        Me.InvokeAsync("setCorrectDETAIL_Insert", New Object() {nSearch_idx, strSample_m_idx, txtWeight, arrTargetData, nStep, wk_UserID}, Me.setCorrectDETAIL_InsertOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetCorrectDETAIL_InsertOperationCompleted(ByVal arg As Object)
        If (Not (Me.setCorrectDETAIL_InsertCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setCorrectDETAIL_InsertCompleted(Me, New setCorrectDETAIL_InsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same four identifiers as setCorrectDETAILS_Delete, in the same order, but names a
    ''' different operation. The SOAPAction string in the attribute is what tells the two apart on
    ''' the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setCorrectDETAIL_Update", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setCorrectDETAIL_Update(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal nStep As String, ByVal wk_UserID As String) As Integer
        Dim results() As Object = Me.Invoke("setCorrectDETAIL_Update", New Object() {nSearch_idx, strSample_m_idx, nStep, wk_UserID})
        Return CType(results(0), Integer)
    End Function
    
    Public Overloads Sub setCorrectDETAIL_UpdateAsync(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal nStep As String, ByVal wk_UserID As String)
        Me.setCorrectDETAIL_UpdateAsync(nSearch_idx, strSample_m_idx, nStep, wk_UserID, Nothing)
    End Sub
    
    Public Overloads Sub setCorrectDETAIL_UpdateAsync(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal nStep As String, ByVal wk_UserID As String, ByVal userState As Object)
        If (Me.setCorrectDETAIL_UpdateOperationCompleted Is Nothing) Then
            Me.setCorrectDETAIL_UpdateOperationCompleted = AddressOf Me.OnsetCorrectDETAIL_UpdateOperationCompleted
        End If
        ' Reuses the Update callback once it has been created. Each finished call raises
        ' setCorrectDETAIL_UpdateCompleted only.
        Me.InvokeAsync("setCorrectDETAIL_Update", New Object() {nSearch_idx, strSample_m_idx, nStep, wk_UserID}, Me.setCorrectDETAIL_UpdateOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetCorrectDETAIL_UpdateOperationCompleted(ByVal arg As Object)
        If (Not (Me.setCorrectDETAIL_UpdateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setCorrectDETAIL_UpdateCompleted(Me, New setCorrectDETAIL_UpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' arrLAB carries its values as strings. The proxy does not check the array's length or
    ''' content, so any count is sent as given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setCorrectDETAIL_LAB_Insert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setCorrectDETAIL_LAB_Insert(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal arrLAB() As String, ByVal nStep As String, ByVal wk_UserID As String) As Integer
        Dim results() As Object = Me.Invoke("setCorrectDETAIL_LAB_Insert", New Object() {nSearch_idx, strSample_m_idx, arrLAB, nStep, wk_UserID})
        Return CType(results(0), Integer)
    End Function
    
    Public Overloads Sub setCorrectDETAIL_LAB_InsertAsync(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal arrLAB() As String, ByVal nStep As String, ByVal wk_UserID As String)
        Me.setCorrectDETAIL_LAB_InsertAsync(nSearch_idx, strSample_m_idx, arrLAB, nStep, wk_UserID, Nothing)
    End Sub
    
    Public Overloads Sub setCorrectDETAIL_LAB_InsertAsync(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal arrLAB() As String, ByVal nStep As String, ByVal wk_UserID As String, ByVal userState As Object)
        If (Me.setCorrectDETAIL_LAB_InsertOperationCompleted Is Nothing) Then
            Me.setCorrectDETAIL_LAB_InsertOperationCompleted = AddressOf Me.OnsetCorrectDETAIL_LAB_InsertOperationCompleted
        End If
        ' arrLAB sits at index 2, after the search and sample indexes, matching the synchronous
        ' signature.
        Me.InvokeAsync("setCorrectDETAIL_LAB_Insert", New Object() {nSearch_idx, strSample_m_idx, arrLAB, nStep, wk_UserID}, Me.setCorrectDETAIL_LAB_InsertOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetCorrectDETAIL_LAB_InsertOperationCompleted(ByVal arg As Object)
        If (Not (Me.setCorrectDETAIL_LAB_InsertCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setCorrectDETAIL_LAB_InsertCompleted(Me, New setCorrectDETAIL_LAB_InsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes two string arrays, arrLAB and mLab, sent as separate parameter elements in that order.
    ''' The same pair of arrays is the entire input of the two deltaE queries below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setCorrect_Update", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setCorrect_Update(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal arrLAB() As String, ByVal mLab() As String, ByVal wk_UserID As String) As Integer
        Dim results() As Object = Me.Invoke("setCorrect_Update", New Object() {nSearch_idx, strSample_m_idx, arrLAB, mLab, wk_UserID})
        Return CType(results(0), Integer)
    End Function
    
    Public Overloads Sub setCorrect_UpdateAsync(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal arrLAB() As String, ByVal mLab() As String, ByVal wk_UserID As String)
        Me.setCorrect_UpdateAsync(nSearch_idx, strSample_m_idx, arrLAB, mLab, wk_UserID, Nothing)
    End Sub
    
    Public Overloads Sub setCorrect_UpdateAsync(ByVal nSearch_idx As String, ByVal strSample_m_idx As String, ByVal arrLAB() As String, ByVal mLab() As String, ByVal wk_UserID As String, ByVal userState As Object)
        If (Me.setCorrect_UpdateOperationCompleted Is Nothing) Then
            Me.setCorrect_UpdateOperationCompleted = AddressOf Me.OnsetCorrect_UpdateOperationCompleted
        End If
        ' Both arrays are placed between the identifiers and the user ID. Because arrLAB and mLab
        ' share a type, swapping them would compile and send the wrong data.
        Me.InvokeAsync("setCorrect_Update", New Object() {nSearch_idx, strSample_m_idx, arrLAB, mLab, wk_UserID}, Me.setCorrect_UpdateOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetCorrect_UpdateOperationCompleted(ByVal arg As Object)
        If (Not (Me.setCorrect_UpdateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setCorrect_UpdateCompleted(Me, New setCorrect_UpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' getCorrect puts the sample index before the search index, the reverse of most set operations
    ''' above. It returns the DataTable found at index 0 of the response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getCorrect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getCorrect(ByVal strSample_m_idx As String, ByVal nSearch_idx As String) As System.Data.DataTable
        Dim results() As Object = Me.Invoke("getCorrect", New Object() {strSample_m_idx, nSearch_idx})
        Return CType(results(0), System.Data.DataTable)
    End Function
    
    Public Overloads Sub getCorrectAsync(ByVal strSample_m_idx As String, ByVal nSearch_idx As String)
        ' Forwards both identifiers and adds Nothing as userState.
        Me.getCorrectAsync(strSample_m_idx, nSearch_idx, Nothing)
    End Sub
    
    Public Overloads Sub getCorrectAsync(ByVal strSample_m_idx As String, ByVal nSearch_idx As String, ByVal userState As Object)
        If (Me.getCorrectOperationCompleted Is Nothing) Then
            Me.getCorrectOperationCompleted = AddressOf Me.OngetCorrectOperationCompleted
        End If
        ' Starts the query without blocking. The table is delivered through getCorrectCompleted,
        ' and only if a handler is attached.
        Me.InvokeAsync("getCorrect", New Object() {strSample_m_idx, nSearch_idx}, Me.getCorrectOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCorrectOperationCompleted(ByVal arg As Object)
        If (Not (Me.getCorrectCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getCorrectCompleted(Me, New getCorrectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A read-only query that sends only the two arrays, with no identifiers or user ID, and
    ''' returns a DataTable. Its wire layout is the same as
    ''' getSAMPLE_SEARCH_DETAIL_LAB_deltaE_Single, so only the operation name selects which server
    ''' routine runs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getSAMPLE_SEARCH_DETAIL_LAB_deltaE", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getSAMPLE_SEARCH_DETAIL_LAB_deltaE(ByVal arrLAB() As String, ByVal mLab() As String) As System.Data.DataTable
        Dim results() As Object = Me.Invoke("getSAMPLE_SEARCH_DETAIL_LAB_deltaE", New Object() {arrLAB, mLab})
        Return CType(results(0), System.Data.DataTable)
    End Function
    
    Public Overloads Sub getSAMPLE_SEARCH_DETAIL_LAB_deltaEAsync(ByVal arrLAB() As String, ByVal mLab() As String)
        Me.getSAMPLE_SEARCH_DETAIL_LAB_deltaEAsync(arrLAB, mLab, Nothing)
    End Sub
    
    Public Overloads Sub getSAMPLE_SEARCH_DETAIL_LAB_deltaEAsync(ByVal arrLAB() As String, ByVal mLab() As String, ByVal userState As Object)
        If (Me.getSAMPLE_SEARCH_DETAIL_LAB_deltaEOperationCompleted Is Nothing) Then
            Me.getSAMPLE_SEARCH_DETAIL_LAB_deltaEOperationCompleted = AddressOf Me.OngetSAMPLE_SEARCH_DETAIL_LAB_deltaEOperationCompleted
        End If
        ' The arrays are packed in the order arrLAB, mLab. Swapping them compiles because both are
        ' String arrays.
        Me.InvokeAsync("getSAMPLE_SEARCH_DETAIL_LAB_deltaE", New Object() {arrLAB, mLab}, Me.getSAMPLE_SEARCH_DETAIL_LAB_deltaEOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSAMPLE_SEARCH_DETAIL_LAB_deltaEOperationCompleted(ByVal arg As Object)
        If (Not (Me.getSAMPLE_SEARCH_DETAIL_LAB_deltaECompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getSAMPLE_SEARCH_DETAIL_LAB_deltaECompleted(Me, New getSAMPLE_SEARCH_DETAIL_LAB_deltaECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The signature is identical to the non-Single query. Keep the attribute's action string and
    ''' the Invoke name in step with each other when editing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getSAMPLE_SEARCH_DETAIL_LAB_deltaE_Single", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getSAMPLE_SEARCH_DETAIL_LAB_deltaE_Single(ByVal arrLAB() As String, ByVal mLab() As String) As System.Data.DataTable
        Dim results() As Object = Me.Invoke("getSAMPLE_SEARCH_DETAIL_LAB_deltaE_Single", New Object() {arrLAB, mLab})
        Return CType(results(0), System.Data.DataTable)
    End Function
    
    Public Overloads Sub getSAMPLE_SEARCH_DETAIL_LAB_deltaE_SingleAsync(ByVal arrLAB() As String, ByVal mLab() As String)
        Me.getSAMPLE_SEARCH_DETAIL_LAB_deltaE_SingleAsync(arrLAB, mLab, Nothing)
    End Sub
    
    Public Overloads Sub getSAMPLE_SEARCH_DETAIL_LAB_deltaE_SingleAsync(ByVal arrLAB() As String, ByVal mLab() As String, ByVal userState As Object)
        If (Me.getSAMPLE_SEARCH_DETAIL_LAB_deltaE_SingleOperationCompleted Is Nothing) Then
            Me.getSAMPLE_SEARCH_DETAIL_LAB_deltaE_SingleOperationCompleted = AddressOf Me.OngetSAMPLE_SEARCH_DETAIL_LAB_deltaE_SingleOperationCompleted
        End If
        ' This query has a separate callback field from the non-Single query. Both queries can be
        ' pending at once, and each raises its own event.
        Me.InvokeAsync("getSAMPLE_SEARCH_DETAIL_LAB_deltaE_Single", New Object() {arrLAB, mLab}, Me.getSAMPLE_SEARCH_DETAIL_LAB_deltaE_SingleOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSAMPLE_SEARCH_DETAIL_LAB_deltaE_SingleOperationCompleted(ByVal arg As Object)
        If (Not (Me.getSAMPLE_SEARCH_DETAIL_LAB_deltaE_SingleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getSAMPLE_SEARCH_DETAIL_LAB_deltaE_SingleCompleted(Me, New getSAMPLE_SEARCH_DETAIL_LAB_deltaE_SingleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' strDeltaE is passed as text. strSearch_idx follows strSample_m_idx here, the same
    ''' sample-first order as getCorrect.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setSAMPLE_SEARCH_DETAIL_LAB_deltaE_Update", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setSAMPLE_SEARCH_DETAIL_LAB_deltaE_Update(ByVal strSample_m_idx As String, ByVal strSearch_idx As String, ByVal strDeltaE As String, ByVal wk_UserID As String) As Integer
        Dim results() As Object = Me.Invoke("setSAMPLE_SEARCH_DETAIL_LAB_deltaE_Update", New Object() {strSample_m_idx, strSearch_idx, strDeltaE, wk_UserID})
        Return CType(results(0), Integer)
    End Function
    
    Public Overloads Sub setSAMPLE_SEARCH_DETAIL_LAB_deltaE_UpdateAsync(ByVal strSample_m_idx As String, ByVal strSearch_idx As String, ByVal strDeltaE As String, ByVal wk_UserID As String)
        Me.setSAMPLE_SEARCH_DETAIL_LAB_deltaE_UpdateAsync(strSample_m_idx, strSearch_idx, strDeltaE, wk_UserID, Nothing)
    End Sub
    
    Public Overloads Sub setSAMPLE_SEARCH_DETAIL_LAB_deltaE_UpdateAsync(ByVal strSample_m_idx As String, ByVal strSearch_idx As String, ByVal strDeltaE As String, ByVal wk_UserID As String, ByVal userState As Object)
        If (Me.setSAMPLE_SEARCH_DETAIL_LAB_deltaE_UpdateOperationCompleted Is Nothing) Then
            Me.setSAMPLE_SEARCH_DETAIL_LAB_deltaE_UpdateOperationCompleted = AddressOf Me.OnsetSAMPLE_SEARCH_DETAIL_LAB_deltaE_UpdateOperationCompleted
        End If
        ' The four values go in the order sample, search, deltaE, user. This differs from the
        ' search-first order of setCorrectDETAIL_Update, so copying argument lists between the two
        ' would misplace the indexes.
        Me.InvokeAsync("setSAMPLE_SEARCH_DETAIL_LAB_deltaE_Update", New Object() {strSample_m_idx, strSearch_idx, strDeltaE, wk_UserID}, Me.setSAMPLE_SEARCH_DETAIL_LAB_deltaE_UpdateOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetSAMPLE_SEARCH_DETAIL_LAB_deltaE_UpdateOperationCompleted(ByVal arg As Object)
        If (Not (Me.setSAMPLE_SEARCH_DETAIL_LAB_deltaE_UpdateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setSAMPLE_SEARCH_DETAIL_LAB_deltaE_UpdateCompleted(Me, New setSAMPLE_SEARCH_DETAIL_LAB_deltaE_UpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes three identifiers in the order search master index, sample index, search detail index,
    ''' then the user ID. All are strings, and the proxy does no checks on them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setSAMPLE_SEARCH_MASTER_search_d_idx_Update", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setSAMPLE_SEARCH_MASTER_search_d_idx_Update(ByVal strSearch_m_idx As String, ByVal strSample_m_idx As String, ByVal strSearch_d_idx As String, ByVal wk_UserID As String) As Integer
        Dim results() As Object = Me.Invoke("setSAMPLE_SEARCH_MASTER_search_d_idx_Update", New Object() {strSearch_m_idx, strSample_m_idx, strSearch_d_idx, wk_UserID})
        ' Uses the same conversion as the other set operations: a Nothing result yields 0.
        Return CType(results(0), Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState to the five-argument overload, which starts the call.
    ''' </summary>
    Public Overloads Sub setSAMPLE_SEARCH_MASTER_search_d_idx_UpdateAsync(ByVal strSearch_m_idx As String, ByVal strSample_m_idx As String, ByVal strSearch_d_idx As String, ByVal wk_UserID As String)
        Me.setSAMPLE_SEARCH_MASTER_search_d_idx_UpdateAsync(strSearch_m_idx, strSample_m_idx, strSearch_d_idx, wk_UserID, Nothing)
    End Sub
    
End Class
