' Client calls to a SOAP web service. Each remote operation gets a blocking function built on
' Invoke, a pair of Async subs built on InvokeAsync, and a private completion handler. The short
' Async overload forwards to the long one with no user state. The long one lazily creates a
' callback delegate, keeps it in a per-operation field, and hands it to InvokeAsync; that callback
' then raises the operation's own Completed event. All parameters are strings, and each operation
' returns an Integer, a DataTable or a DataSet taken from the first element of the reply's results
' array.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class QUASAZO_SERVICE
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The first argument is the SOAP action header sent with the request. Literal use with Wrapped
    ''' style makes XmlSerializer wrap the arguments in an element named after the operation, with
    ''' one child element per parameter named after that parameter, so renaming a parameter here
    ''' changes the message the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setSampleAvg_Insert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setSampleAvg_Insert(ByVal strIdxs As String, ByVal wk_UserID As String) As Integer
        ' Invoke finds this method by the string name and reads its SOAP attribute. It serializes
        ' the array positionally onto the parameters, blocks until the reply arrives, and throws
        ' if the service returns a SOAP fault. The string must stay equal to the method name, and
        ' the array must keep the parameter order.
        Dim results() As Object = Me.Invoke("setSampleAvg_Insert", New Object() {strIdxs, wk_UserID})
        ' The deserialized return value is the first element of the results array; this operation
        ' has no out parameters, so no further elements are read.
        Return CType(results(0), Integer)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so a Completed handler cannot tell this call apart from other
    ''' pending calls of the same operation.
    ''' </summary>
    Public Overloads Sub setSampleAvg_InsertAsync(ByVal strIdxs As String, ByVal wk_UserID As String)
        Me.setSampleAvg_InsertAsync(strIdxs, wk_UserID, Nothing)
    End Sub
    
    Public Overloads Sub setSampleAvg_InsertAsync(ByVal strIdxs As String, ByVal wk_UserID As String, ByVal userState As Object)
        ' The delegate is created only on the first async call and then kept in the field, so
        ' later calls of this operation reuse the same callback.
        If (Me.setSampleAvg_InsertOperationCompleted Is Nothing) Then
            Me.setSampleAvg_InsertOperationCompleted = AddressOf Me.OnsetSampleAvg_InsertOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, the callback is posted to the
        ' synchronization context that was current at this call, so a handler subscribed from a UI
        ' thread runs on that thread. userState travels unchanged into the event arguments.
        Me.InvokeAsync("setSampleAvg_Insert", New Object() {strIdxs, wk_UserID}, Me.setSampleAvg_InsertOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs as the callback given to InvokeAsync. The cast below assumes arg is the
    ''' InvokeCompletedEventArgs that the protocol class passes to it.
    ''' </summary>
    Private Sub OnsetSampleAvg_InsertOperationCompleted(ByVal arg As Object)
        ' setSampleAvg_InsertCompletedEvent is the backing delegate VB generates for the event;
        ' testing it skips building event arguments when nobody has subscribed.
        If (Not (Me.setSampleAvg_InsertCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed or cancelled call still raises the event, with Error or Cancelled carried
            ' over, so handlers must check those before using Results.
            RaiseEvent setSampleAvg_InsertCompleted(Me, New setSampleAvg_InsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Seven string parameters are sent as seven child elements in declaration order; the index
    ''' argument is text here even if the service stores it as a number.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setSAMPLE_MASTER_Update", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setSAMPLE_MASTER_Update(ByVal strBrand As String, ByVal Base As String, ByVal pigment1 As String, ByVal pigment2 As String, ByVal pigment3 As String, ByVal sample_m_idx As String, ByVal wk_UserID As String) As Integer
        ' The object array lists the same seven values in the same order as the signature;
        ' swapping two of them would send each value under the other's element name.
        Dim results() As Object = Me.Invoke("setSAMPLE_MASTER_Update", New Object() {strBrand, Base, pigment1, pigment2, pigment3, sample_m_idx, wk_UserID})
        ' Any integer the service returns is passed through unchanged; this client does not check
        ' it.
        Return CType(results(0), Integer)
    End Function
    
    ''' <summary>
    ''' Forwards to the eight-argument overload with a Nothing user state.
    ''' </summary>
    Public Overloads Sub setSAMPLE_MASTER_UpdateAsync(ByVal strBrand As String, ByVal Base As String, ByVal pigment1 As String, ByVal pigment2 As String, ByVal pigment3 As String, ByVal sample_m_idx As String, ByVal wk_UserID As String)
        Me.setSAMPLE_MASTER_UpdateAsync(strBrand, Base, pigment1, pigment2, pigment3, sample_m_idx, wk_UserID, Nothing)
    End Sub
    
    Public Overloads Sub setSAMPLE_MASTER_UpdateAsync(ByVal strBrand As String, ByVal Base As String, ByVal pigment1 As String, ByVal pigment2 As String, ByVal pigment3 As String, ByVal sample_m_idx As String, ByVal wk_UserID As String, ByVal userState As Object)
        ' Lazy one-time creation of the shared completion callback for this operation, as in the
        ' other Async subs.
        If (Me.setSAMPLE_MASTER_UpdateOperationCompleted Is Nothing) Then
            Me.setSAMPLE_MASTER_UpdateOperationCompleted = AddressOf Me.OnsetSAMPLE_MASTER_UpdateOperationCompleted
        End If
        ' Same argument order as the synchronous call, so both paths produce the same request
        ' body.
        Me.InvokeAsync("setSAMPLE_MASTER_Update", New Object() {strBrand, Base, pigment1, pigment2, pigment3, sample_m_idx, wk_UserID}, Me.setSAMPLE_MASTER_UpdateOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetSAMPLE_MASTER_UpdateOperationCompleted(ByVal arg As Object)
        ' If no handler is attached when the reply arrives, the completion is dropped silently and
        ' the result is lost.
        If (Not (Me.setSAMPLE_MASTER_UpdateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The new event-args object receives the raw Results array; reading the Integer out of
            ' it is left to that args type.
            RaiseEvent setSAMPLE_MASTER_UpdateCompleted(Me, New setSAMPLE_MASTER_UpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action name must match the service's operation exactly; the ALL variant below has an
    ''' identical signature and differs only in this name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERT", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERT(ByVal sample_m_idx As String, ByVal wk_UserID As String, ByVal rs_String As String) As Integer
        ' The order sample_m_idx, wk_UserID, rs_String must match the signature, because Invoke
        ' maps values to parameters by position.
        Dim results() As Object = Me.Invoke("saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERT", New Object() {sample_m_idx, wk_UserID, rs_String})
        ' CType on the boxed reply value yields the Integer the service returned for this insert.
        Return CType(results(0), Integer)
    End Function
    
    ''' <summary>
    ''' No-state overload that delegates with Nothing for userState.
    ''' </summary>
    Public Overloads Sub saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERTAsync(ByVal sample_m_idx As String, ByVal wk_UserID As String, ByVal rs_String As String)
        Me.saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERTAsync(sample_m_idx, wk_UserID, rs_String, Nothing)
    End Sub
    
    Public Overloads Sub saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERTAsync(ByVal sample_m_idx As String, ByVal wk_UserID As String, ByVal rs_String As String, ByVal userState As Object)
        ' The callback field for this operation is filled only once per proxy instance.
        If (Me.saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERTOperationCompleted Is Nothing) Then
            Me.saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERTOperationCompleted = AddressOf Me.OnsaveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERTOperationCompleted
        End If
        ' Asynchronous counterpart of the synchronous insert; failures appear in the event's Error
        ' instead of being thrown here.
        Me.InvokeAsync("saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERT", New Object() {sample_m_idx, wk_UserID, rs_String}, Me.saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERTOperationCompleted, userState)
    End Sub
    
    Private Sub OnsaveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERTOperationCompleted(ByVal arg As Object)
        ' The event backing field is Nothing until a handler is added with AddHandler or
        ' WithEvents.
        If (Not (Me.saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERTCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the operation-specific event arguments from the four values the protocol
            ' layer supplies.
            RaiseEvent saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERTCompleted(Me, New saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The same three parameters as the previous insert, sent to a different operation. Calling one
    ''' in place of the other compiles without error, so the two must not be swapped.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERT", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERT(ByVal sample_m_idx As String, ByVal wk_UserID As String, ByVal rs_String As String) As Integer
        ' The Invoke name string must match this method's own name, not the similar one above, or
        ' Invoke would use the other method's SOAP attribute.
        Dim results() As Object = Me.Invoke("saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERT", New Object() {sample_m_idx, wk_UserID, rs_String})
        ' The Integer result comes from results(0), as in every write operation here.
        Return CType(results(0), Integer)
    End Function
    
    ''' <summary>
    ''' Delegates with a Nothing user state.
    ''' </summary>
    Public Overloads Sub saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERTAsync(ByVal sample_m_idx As String, ByVal wk_UserID As String, ByVal rs_String As String)
        Me.saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERTAsync(sample_m_idx, wk_UserID, rs_String, Nothing)
    End Sub
    
    Public Overloads Sub saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERTAsync(ByVal sample_m_idx As String, ByVal wk_UserID As String, ByVal rs_String As String, ByVal userState As Object)
        ' Lazy creation of the callback shared by all async calls of this operation.
        If (Me.saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERTOperationCompleted Is Nothing) Then
            Me.saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERTOperationCompleted = AddressOf Me.OnsaveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERTOperationCompleted
        End If
        ' The request body is identical to the synchronous version; only completion delivery
        ' differs.
        Me.InvokeAsync("saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERT", New Object() {sample_m_idx, wk_UserID, rs_String}, Me.saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERTOperationCompleted, userState)
    End Sub
    
    Private Sub OnsaveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERTOperationCompleted(ByVal arg As Object)
        ' Skips event construction when there are no subscribers.
        If (Not (Me.saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERTCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed straight through.
            RaiseEvent saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERTCompleted(Me, New saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Nine strings go to the service and a DataTable comes back; the XmlSerializer rebuilds the
    ''' table from the reply's schema and data.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/saveCCMData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function saveCCMData(ByVal strTopCount As String, ByVal mLab_String As String, ByVal searchData As String, ByVal Base As String, ByVal strMixCd As String, ByVal cbBrandValue As String, ByVal pigment1 As String, ByVal pigment2 As String, ByVal pigment3 As String) As System.Data.DataTable
        ' The array must list the nine values in signature order; several neighbours, such as the
        ' three pigment strings, share a type, so a swap would not be caught by the compiler.
        Dim results() As Object = Me.Invoke("saveCCMData", New Object() {strTopCount, mLab_String, searchData, Base, strMixCd, cbBrandValue, pigment1, pigment2, pigment3})
        ' A reference cast. If the reply carries no table, the result is Nothing, so callers
        ' should check it before reading rows.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing user state.
    ''' </summary>
    Public Overloads Sub saveCCMDataAsync(ByVal strTopCount As String, ByVal mLab_String As String, ByVal searchData As String, ByVal Base As String, ByVal strMixCd As String, ByVal cbBrandValue As String, ByVal pigment1 As String, ByVal pigment2 As String, ByVal pigment3 As String)
        Me.saveCCMDataAsync(strTopCount, mLab_String, searchData, Base, strMixCd, cbBrandValue, pigment1, pigment2, pigment3, Nothing)
    End Sub
    
    Public Overloads Sub saveCCMDataAsync(ByVal strTopCount As String, ByVal mLab_String As String, ByVal searchData As String, ByVal Base As String, ByVal strMixCd As String, ByVal cbBrandValue As String, ByVal pigment1 As String, ByVal pigment2 As String, ByVal pigment3 As String, ByVal userState As Object)
        ' One delegate per proxy instance for this operation, created on first use.
        If (Me.saveCCMDataOperationCompleted Is Nothing) Then
            Me.saveCCMDataOperationCompleted = AddressOf Me.OnsaveCCMDataOperationCompleted
        End If
        ' Asynchronous form of the table query; the table arrives inside the Completed event
        ' arguments.
        Me.InvokeAsync("saveCCMData", New Object() {strTopCount, mLab_String, searchData, Base, strMixCd, cbBrandValue, pigment1, pigment2, pigment3}, Me.saveCCMDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnsaveCCMDataOperationCompleted(ByVal arg As Object)
        ' No subscribers means no event-args allocation and no notification.
        If (Not (Me.saveCCMDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataTable sits in Results, as in the synchronous call.
            RaiseEvent saveCCMDataCompleted(Me, New saveCCMDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Differs from getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILS below only by its final letter, with the
    ''' same two parameters and return type. Check the name carefully before changing either one.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getSaveDPI_AUTO_SAMPLE_SEARCH_DETAIL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getSaveDPI_AUTO_SAMPLE_SEARCH_DETAIL(ByVal strMixCd As String, ByVal strPType As String) As System.Data.DataTable
        ' strMixCd and strPType are sent in this order.
        Dim results() As Object = Me.Invoke("getSaveDPI_AUTO_SAMPLE_SEARCH_DETAIL", New Object() {strMixCd, strPType})
        ' Returns Nothing if the reply holds no table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Delegates with Nothing as userState.
    ''' </summary>
    Public Overloads Sub getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILAsync(ByVal strMixCd As String, ByVal strPType As String)
        Me.getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILAsync(strMixCd, strPType, Nothing)
    End Sub
    
    Public Overloads Sub getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILAsync(ByVal strMixCd As String, ByVal strPType As String, ByVal userState As Object)
        ' Lazy one-time callback creation for this operation.
        If (Me.getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILOperationCompleted Is Nothing) Then
            Me.getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILOperationCompleted = AddressOf Me.OngetSaveDPI_AUTO_SAMPLE_SEARCH_DETAILOperationCompleted
        End If
        ' Posts the request and returns without waiting for the table.
        Me.InvokeAsync("getSaveDPI_AUTO_SAMPLE_SEARCH_DETAIL", New Object() {strMixCd, strPType}, Me.getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSaveDPI_AUTO_SAMPLE_SEARCH_DETAILOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler exists.
        If (Not (Me.getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in this operation's own args type.
            RaiseEvent getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILCompleted(Me, New getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Four string filters are sent, and a single DataTable comes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getSaveDPI_AUTO_SAMPLE_SEARCH_MASTER", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getSaveDPI_AUTO_SAMPLE_SEARCH_MASTER(ByVal strSample_m_idx As String, ByVal strMixCd As String, ByVal strPType As String, ByVal cbBrandValue As String) As System.Data.DataTable
        ' The first element is the sample index; the order of the array must follow the signature.
        Dim results() As Object = Me.Invoke("getSaveDPI_AUTO_SAMPLE_SEARCH_MASTER", New Object() {strSample_m_idx, strMixCd, strPType, cbBrandValue})
        ' Reference cast of the first result element to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing user state.
    ''' </summary>
    Public Overloads Sub getSaveDPI_AUTO_SAMPLE_SEARCH_MASTERAsync(ByVal strSample_m_idx As String, ByVal strMixCd As String, ByVal strPType As String, ByVal cbBrandValue As String)
        Me.getSaveDPI_AUTO_SAMPLE_SEARCH_MASTERAsync(strSample_m_idx, strMixCd, strPType, cbBrandValue, Nothing)
    End Sub
    
    Public Overloads Sub getSaveDPI_AUTO_SAMPLE_SEARCH_MASTERAsync(ByVal strSample_m_idx As String, ByVal strMixCd As String, ByVal strPType As String, ByVal cbBrandValue As String, ByVal userState As Object)
        ' The field keeps the callback after the first async call of this operation.
        If (Me.getSaveDPI_AUTO_SAMPLE_SEARCH_MASTEROperationCompleted Is Nothing) Then
            Me.getSaveDPI_AUTO_SAMPLE_SEARCH_MASTEROperationCompleted = AddressOf Me.OngetSaveDPI_AUTO_SAMPLE_SEARCH_MASTEROperationCompleted
        End If
        ' Same four arguments in the same order as the synchronous query.
        Me.InvokeAsync("getSaveDPI_AUTO_SAMPLE_SEARCH_MASTER", New Object() {strSample_m_idx, strMixCd, strPType, cbBrandValue}, Me.getSaveDPI_AUTO_SAMPLE_SEARCH_MASTEROperationCompleted, userState)
    End Sub
    
    Private Sub OngetSaveDPI_AUTO_SAMPLE_SEARCH_MASTEROperationCompleted(ByVal arg As Object)
        ' Without subscribers the completion is ignored.
        If (Not (Me.getSaveDPI_AUTO_SAMPLE_SEARCH_MASTERCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed on so handlers can detect failure.
            RaiseEvent getSaveDPI_AUTO_SAMPLE_SEARCH_MASTERCompleted(Me, New getSaveDPI_AUTO_SAMPLE_SEARCH_MASTERCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' nResult is sent as a string like the other parameters, so any numeric formatting is up to
    ''' the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERT", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERT(ByVal nResult As String, ByVal strSample_m_idx As String, ByVal rs_String As String, ByVal wk_UserID As String) As Integer
        ' Values are placed in the order nResult, strSample_m_idx, rs_String, wk_UserID, which
        ' differs from the MASTER inserts, where the user ID precedes rs_String.
        Dim results() As Object = Me.Invoke("saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERT", New Object() {nResult, strSample_m_idx, rs_String, wk_UserID})
        ' The integer reply is returned without interpretation.
        Return CType(results(0), Integer)
    End Function
    
    ''' <summary>
    ''' Delegates with Nothing user state.
    ''' </summary>
    Public Overloads Sub saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERTAsync(ByVal nResult As String, ByVal strSample_m_idx As String, ByVal rs_String As String, ByVal wk_UserID As String)
        Me.saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERTAsync(nResult, strSample_m_idx, rs_String, wk_UserID, Nothing)
    End Sub
    
    Public Overloads Sub saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERTAsync(ByVal nResult As String, ByVal strSample_m_idx As String, ByVal rs_String As String, ByVal wk_UserID As String, ByVal userState As Object)
        ' Lazy creation of the shared callback.
        If (Me.saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERTOperationCompleted Is Nothing) Then
            Me.saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERTOperationCompleted = AddressOf Me.OnsaveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERTOperationCompleted
        End If
        ' Mirrors the synchronous argument order exactly.
        Me.InvokeAsync("saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERT", New Object() {nResult, strSample_m_idx, rs_String, wk_UserID}, Me.saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERTOperationCompleted, userState)
    End Sub
    
    Private Sub OnsaveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERTOperationCompleted(ByVal arg As Object)
        ' Checks the generated event backing field before doing any work.
        If (Not (Me.saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERTCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises this operation's Completed event with the copied completion data.
            RaiseEvent saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERTCompleted(Me, New saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Plural counterpart of the DETAIL query above, with an identical signature; the name string
    ''' alone decides which operation the service runs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILS(ByVal strMixCd As String, ByVal strPType As String) As System.Data.DataTable
        ' The Invoke name must carry the trailing S to reach this operation.
        Dim results() As Object = Me.Invoke("getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILS", New Object() {strMixCd, strPType})
        ' Returns Nothing when no table is present in the reply.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with no user state.
    ''' </summary>
    Public Overloads Sub getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILSAsync(ByVal strMixCd As String, ByVal strPType As String)
        Me.getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILSAsync(strMixCd, strPType, Nothing)
    End Sub
    
    Public Overloads Sub getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILSAsync(ByVal strMixCd As String, ByVal strPType As String, ByVal userState As Object)
        ' One callback per proxy instance for this operation.
        If (Me.getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILSOperationCompleted Is Nothing) Then
            Me.getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILSOperationCompleted = AddressOf Me.OngetSaveDPI_AUTO_SAMPLE_SEARCH_DETAILSOperationCompleted
        End If
        ' Request body matches the synchronous query.
        Me.InvokeAsync("getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILS", New Object() {strMixCd, strPType}, Me.getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILSOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSaveDPI_AUTO_SAMPLE_SEARCH_DETAILSOperationCompleted(ByVal arg As Object)
        ' Raises nothing when no handler is attached.
        If (Not (Me.getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the table-bearing Results through unchanged.
            RaiseEvent getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILSCompleted(Me, New getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Seven string parameters; search_idx comes first here, unlike the other inserts, which start
    ''' with a sample index or result value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERT", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERT(ByVal search_idx As String, ByVal strSample_m_idx As String, ByVal strTab_idx As String, ByVal strMixCd As String, ByVal strPType As String, ByVal rs_String As String, ByVal wk_UserID As String) As Integer
        ' The positional array must keep search_idx ahead of strSample_m_idx, as in the signature.
        Dim results() As Object = Me.Invoke("saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERT", New Object() {search_idx, strSample_m_idx, strTab_idx, strMixCd, strPType, rs_String, wk_UserID})
        ' The Integer return value from the service.
        Return CType(results(0), Integer)
    End Function
    
    ''' <summary>
    ''' Delegates with a Nothing user state.
    ''' </summary>
    Public Overloads Sub saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERTAsync(ByVal search_idx As String, ByVal strSample_m_idx As String, ByVal strTab_idx As String, ByVal strMixCd As String, ByVal strPType As String, ByVal rs_String As String, ByVal wk_UserID As String)
        Me.saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERTAsync(search_idx, strSample_m_idx, strTab_idx, strMixCd, strPType, rs_String, wk_UserID, Nothing)
    End Sub
    
    Public Overloads Sub saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERTAsync(ByVal search_idx As String, ByVal strSample_m_idx As String, ByVal strTab_idx As String, ByVal strMixCd As String, ByVal strPType As String, ByVal rs_String As String, ByVal wk_UserID As String, ByVal userState As Object)
        ' Lazy callback creation, reused by later calls.
        If (Me.saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERTOperationCompleted Is Nothing) Then
            Me.saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERTOperationCompleted = AddressOf Me.OnsaveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERTOperationCompleted
        End If
        ' Asynchronous send of the same seven values.
        Me.InvokeAsync("saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERT", New Object() {search_idx, strSample_m_idx, strTab_idx, strMixCd, strPType, rs_String, wk_UserID}, Me.saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERTOperationCompleted, userState)
    End Sub
    
    Private Sub OnsaveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERTOperationCompleted(ByVal arg As Object)
        ' Skips work when nobody listens.
        If (Not (Me.saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERTCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completion data is copied into the specific args type.
            RaiseEvent saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERTCompleted(Me, New saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The only operation here returning a DataSet, which can carry several related tables rather
    ''' than the single table the other queries return.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getMixRate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getMixRate(ByVal srcTable As String, ByVal strSample_m_idx As String, ByVal nSearch_idx As String, ByVal strMixCd As String, ByVal strPType As String) As System.Data.DataSet
        ' srcTable is sent as an ordinary string argument, in first position.
        Dim results() As Object = Me.Invoke("getMixRate", New Object() {srcTable, strSample_m_idx, nSearch_idx, strMixCd, strPType})
        ' Reference cast to DataSet; Nothing if the reply holds no data set.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing user state.
    ''' </summary>
    Public Overloads Sub getMixRateAsync(ByVal srcTable As String, ByVal strSample_m_idx As String, ByVal nSearch_idx As String, ByVal strMixCd As String, ByVal strPType As String)
        Me.getMixRateAsync(srcTable, strSample_m_idx, nSearch_idx, strMixCd, strPType, Nothing)
    End Sub
    
    Public Overloads Sub getMixRateAsync(ByVal srcTable As String, ByVal strSample_m_idx As String, ByVal nSearch_idx As String, ByVal strMixCd As String, ByVal strPType As String, ByVal userState As Object)
        ' The callback field is set once and then reused.
        If (Me.getMixRateOperationCompleted Is Nothing) Then
            Me.getMixRateOperationCompleted = AddressOf Me.OngetMixRateOperationCompleted
        End If
        ' Asynchronous send of the five arguments in signature order.
        Me.InvokeAsync("getMixRate", New Object() {srcTable, strSample_m_idx, nSearch_idx, strMixCd, strPType}, Me.getMixRateOperationCompleted, userState)
    End Sub
    
    Private Sub OngetMixRateOperationCompleted(ByVal arg As Object)
        ' Completion is dropped when no handler is attached.
        If (Not (Me.getMixRateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSet reaches handlers inside the Results array.
            RaiseEvent getMixRateCompleted(Me, New getMixRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Four string filters are sent and one DataTable is returned; the search index travels as
    ''' text.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getDPI_AUTO_SAMPLE_SEARCH_Trial", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getDPI_AUTO_SAMPLE_SEARCH_Trial(ByVal strSample_m_idx As String, ByVal nSearch_idx As String, ByVal strMixCd As String, ByVal strPType As String) As System.Data.DataTable
        ' The array order strSample_m_idx, nSearch_idx, strMixCd, strPType follows the signature.
        Dim results() As Object = Me.Invoke("getDPI_AUTO_SAMPLE_SEARCH_Trial", New Object() {strSample_m_idx, nSearch_idx, strMixCd, strPType})
        ' Reference cast; callers should handle a Nothing table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState, so concurrent calls of this query
    ''' cannot be told apart in the completion event.
    ''' </summary>
    Public Overloads Sub getDPI_AUTO_SAMPLE_SEARCH_TrialAsync(ByVal strSample_m_idx As String, ByVal nSearch_idx As String, ByVal strMixCd As String, ByVal strPType As String)
        Me.getDPI_AUTO_SAMPLE_SEARCH_TrialAsync(strSample_m_idx, nSearch_idx, strMixCd, strPType, Nothing)
    End Sub
    
End Class
