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
    ''' Wraps remote SOAP operations of a web service as typed methods on a client proxy built on
    ''' SoapHttpClientProtocol. Each operation has a blocking function and a pair of asynchronous
    ''' overloads. The blocking function packs its arguments into an object array in parameter order
    ''' and calls Invoke, which sends a document/literal wrapped request and waits for the reply. It
    ''' then casts the first returned item to DataSet, DataTable or Integer. The asynchronous
    ''' overloads store a completion callback in a per-operation field on first use, then call
    ''' InvokeAsync; when the call ends, a private handler raises the matching Completed event.
    ''' Because that handler checks for subscribers only at completion time, a handler must be
    ''' attached before the call finishes, and attaching it before starting the call is the simplest
    ''' way to ensure that.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getTonerPrice", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getTonerPrice(ByVal srcTable As String, ByVal wk_PaintType As String, ByVal wk_UserID As String) As System.Data.DataSet
        ' Invoke finds this method by the name string, so "getTonerPrice" must keep matching the
        ' function name. The object array must list the arguments in the same order as the
        ' parameters, because they are paired with the parameters by position. Under the Wrapped
        ' style each parameter's name becomes the child element name, so renaming a parameter
        ' changes the message the service receives. The call blocks until the reply arrives, and a
        ' SOAP fault comes back as a thrown SoapException rather than a return value.
        Dim results() As Object = Me.Invoke("getTonerPrice", New Object() {srcTable, wk_PaintType, wk_UserID})
        ' results(0) holds the deserialized return value, and any out parameters would follow it;
        ' there are none here. When the reply carries no data set, the item is Nothing and CType
        ' passes Nothing through, so callers should test for it before reading Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload that forwards Nothing as userState, so calls started this way cannot be
    ''' told apart by their state in the Completed handler.
    ''' </summary>
    Public Overloads Sub getTonerPriceAsync(ByVal srcTable As String, ByVal wk_PaintType As String, ByVal wk_UserID As String)
        Me.getTonerPriceAsync(srcTable, wk_PaintType, wk_UserID, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState passes untouched to the Completed event's arguments, so a handler can match each
    ''' result to its request. The base class throws instead of starting a second pending call that
    ''' reuses the same non-null state object.
    ''' </summary>
    Public Overloads Sub getTonerPriceAsync(ByVal srcTable As String, ByVal wk_PaintType As String, ByVal wk_UserID As String, ByVal userState As Object)
        ' The callback delegate is created on first use and cached in a field of this proxy
        ' instance. Every later call reuses that same instance instead of allocating a new
        ' delegate.
        If (Me.getTonerPriceOperationCompleted Is Nothing) Then
            ' The delegate targets the private handler below, which turns the base class's
            ' completion notice into the public getTonerPriceCompleted event.
            Me.getTonerPriceOperationCompleted = AddressOf Me.OngetTonerPriceOperationCompleted
        End If
        ' InvokeAsync returns at once and the request runs in the background. The callback is
        ' posted through the synchronization context that was current when this method ran, so
        ' when started on a UI thread the handler runs on that thread. Failures are not thrown
        ' here; they arrive later in the event's Error argument.
        Me.InvokeAsync("getTonerPrice", New Object() {srcTable, wk_PaintType, wk_UserID}, Me.getTonerPriceOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once the asynchronous call ends, whether it succeeded, failed or was cancelled; arg is
    ''' the completion object the base class hands to the callback.
    ''' </summary>
    Private Sub OngetTonerPriceOperationCompleted(ByVal arg As Object)
        ' getTonerPriceCompletedEvent is the hidden delegate field Visual Basic creates for the
        ' getTonerPriceCompleted event. It is Nothing when no handler is attached, in which case
        ' the result is dropped without building event arguments.
        If (Not (Me.getTonerPriceCompletedEvent) Is Nothing) Then
            ' The base class passes an InvokeCompletedEventArgs here; any other object would make
            ' this cast throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the operation-specific
            ' argument type. When Error is set or Cancelled is True, Results holds no usable
            ' return value.
            RaiseEvent getTonerPriceCompleted(Me, New getTonerPriceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no arguments, so the wrapped request element is sent with no children. The reply is a
    ''' single DataTable rather than a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getDeltaE", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getDeltaE() As System.Data.DataTable
        ' New Object(-1) {} has an upper bound of -1, which means zero elements and matches the
        ' empty parameter list.
        Dim results() As Object = Me.Invoke("getDeltaE", New Object(-1) {})
        ' The declared return type is DataTable, so the deserializer already builds a table and
        ' this cast only retypes the object.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub getDeltaEAsync()
        Me.getDeltaEAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses its own cached callback field, separate from the other operations, so completions of
    ''' different operations never raise each other's events.
    ''' </summary>
    Public Overloads Sub getDeltaEAsync(ByVal userState As Object)
        If (Me.getDeltaEOperationCompleted Is Nothing) Then
            Me.getDeltaEOperationCompleted = AddressOf Me.OngetDeltaEOperationCompleted
        End If
        ' Sends the same empty argument array as the blocking form; both must stay in step with
        ' the declared parameters.
        Me.InvokeAsync("getDeltaE", New Object(-1) {}, Me.getDeltaEOperationCompleted, userState)
    End Sub
    
    Private Sub OngetDeltaEOperationCompleted(ByVal arg As Object)
        If (Not (Me.getDeltaECompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only handlers attached to getDeltaECompleted see this result; handlers on other
            ' operations' events are not called.
            RaiseEvent getDeltaECompleted(Me, New getDeltaECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends selMixCd and then selPaintTy as two child elements named after those parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getGradientColor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getGradientColor(ByVal selMixCd As String, ByVal selPaintTy As String) As System.Data.DataTable
        ' Argument order here, in the async overload and in the parameter list must stay
        ' identical. Swapping the two strings in the array would still compile, yet the selMixCd
        ' value would be sent under the selPaintTy element.
        Dim results() As Object = Me.Invoke("getGradientColor", New Object() {selMixCd, selPaintTy})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub getGradientColorAsync(ByVal selMixCd As String, ByVal selPaintTy As String)
        Me.getGradientColorAsync(selMixCd, selPaintTy, Nothing)
    End Sub
    
    Public Overloads Sub getGradientColorAsync(ByVal selMixCd As String, ByVal selPaintTy As String, ByVal userState As Object)
        If (Me.getGradientColorOperationCompleted Is Nothing) Then
            Me.getGradientColorOperationCompleted = AddressOf Me.OngetGradientColorOperationCompleted
        End If
        ' Builds the same two-item array as the blocking form, so both paths send identical
        ' requests for the same inputs.
        Me.InvokeAsync("getGradientColor", New Object() {selMixCd, selPaintTy}, Me.getGradientColorOperationCompleted, userState)
    End Sub
    
    Private Sub OngetGradientColorOperationCompleted(ByVal arg As Object)
        If (Not (Me.getGradientColorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The userState passed to getGradientColorAsync reappears here unchanged, letting a
            ' handler tell overlapping requests apart.
            RaiseEvent getGradientColorCompleted(Me, New getGradientColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends stritem and strCode, in that order, and expects a DataTable back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getCodeNm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getCodeNm(ByVal stritem As String, ByVal strCode As String) As System.Data.DataTable
        ' Both arguments are strings, and a Nothing argument is still placed in the array and
        ' handed to the serializer as is.
        Dim results() As Object = Me.Invoke("getCodeNm", New Object() {stritem, strCode})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub getCodeNmAsync(ByVal stritem As String, ByVal strCode As String)
        Me.getCodeNmAsync(stritem, strCode, Nothing)
    End Sub
    
    ''' <summary>
    ''' With a non-null userState, two getCodeNm calls can be pending at once, as long as each uses
    ''' a different state object.
    ''' </summary>
    Public Overloads Sub getCodeNmAsync(ByVal stritem As String, ByVal strCode As String, ByVal userState As Object)
        If (Me.getCodeNmOperationCompleted Is Nothing) Then
            Me.getCodeNmOperationCompleted = AddressOf Me.OngetCodeNmOperationCompleted
        End If
        Me.InvokeAsync("getCodeNm", New Object() {stritem, strCode}, Me.getCodeNmOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCodeNmOperationCompleted(ByVal arg As Object)
        If (Not (Me.getCodeNmCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event fires on the captured synchronization context, so a handler started from a
            ' form can update controls directly.
            RaiseEvent getCodeNmCompleted(Me, New getCodeNmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The underscore and the suffix belong to the operation name, which must match the service
    ''' exactly, including case.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getColorMixHeaderData_Free", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getColorMixHeaderData_Free(ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String) As System.Data.DataTable
        ' Sends the formula code and then the paint type; getUcLoadData below takes the same two
        ' inputs in the same order but calls a different operation.
        Dim results() As Object = Me.Invoke("getColorMixHeaderData_Free", New Object() {wk_FormulaCode, wk_PaintTy})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub getColorMixHeaderData_FreeAsync(ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String)
        Me.getColorMixHeaderData_FreeAsync(wk_FormulaCode, wk_PaintTy, Nothing)
    End Sub
    
    Public Overloads Sub getColorMixHeaderData_FreeAsync(ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String, ByVal userState As Object)
        If (Me.getColorMixHeaderData_FreeOperationCompleted Is Nothing) Then
            Me.getColorMixHeaderData_FreeOperationCompleted = AddressOf Me.OngetColorMixHeaderData_FreeOperationCompleted
        End If
        ' If the caller never attaches a handler to getColorMixHeaderData_FreeCompleted, the
        ' request still goes out but its result is discarded when it completes.
        Me.InvokeAsync("getColorMixHeaderData_Free", New Object() {wk_FormulaCode, wk_PaintTy}, Me.getColorMixHeaderData_FreeOperationCompleted, userState)
    End Sub
    
    Private Sub OngetColorMixHeaderData_FreeOperationCompleted(ByVal arg As Object)
        If (Not (Me.getColorMixHeaderData_FreeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getColorMixHeaderData_FreeCompleted(Me, New getColorMixHeaderData_FreeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns an Integer instead of data. rdata is a string array, so it is serialized as a
    ''' repeated list of items inside the rdata element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setRdataCCMInsert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setRdataCCMInsert(ByVal txtName As String, ByVal rdata() As String, ByVal wk_UserID As String) As Integer
        Dim results() As Object = Me.Invoke("setRdataCCMInsert", New Object() {txtName, rdata, wk_UserID})
        ' The reply is deserialized as an Integer, so CType only unboxes it. Under Visual Basic
        ' conversion rules a Nothing item would become 0 rather than raise an error.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub setRdataCCMInsertAsync(ByVal txtName As String, ByVal rdata() As String, ByVal wk_UserID As String)
        Me.setRdataCCMInsertAsync(txtName, rdata, wk_UserID, Nothing)
    End Sub
    
    Public Overloads Sub setRdataCCMInsertAsync(ByVal txtName As String, ByVal rdata() As String, ByVal wk_UserID As String, ByVal userState As Object)
        If (Me.setRdataCCMInsertOperationCompleted Is Nothing) Then
            Me.setRdataCCMInsertOperationCompleted = AddressOf Me.OnsetRdataCCMInsertOperationCompleted
        End If
        ' The array reference rdata is stored as one element of the argument array, so the whole
        ' list travels as a single parameter, the second of three.
        Me.InvokeAsync("setRdataCCMInsert", New Object() {txtName, rdata, wk_UserID}, Me.setRdataCCMInsertOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetRdataCCMInsertOperationCompleted(ByVal arg As Object)
        If (Not (Me.setRdataCCMInsertCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error carries any failure from the insert call; the Integer result should only be
            ' read when Error is Nothing and Cancelled is False.
            RaiseEvent setRdataCCMInsertCompleted(Me, New setRdataCCMInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a mix code and strCalSet and returns a DataTable; both values are plain strings, and
    ''' any parsing is left to the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getFormulaSearch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getFormulaSearch(ByVal strMixCd As String, ByVal strCalSet As String) As System.Data.DataTable
        ' A two-item array in parameter order, as with the other two-argument operations.
        Dim results() As Object = Me.Invoke("getFormulaSearch", New Object() {strMixCd, strCalSet})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub getFormulaSearchAsync(ByVal strMixCd As String, ByVal strCalSet As String)
        Me.getFormulaSearchAsync(strMixCd, strCalSet, Nothing)
    End Sub
    
    Public Overloads Sub getFormulaSearchAsync(ByVal strMixCd As String, ByVal strCalSet As String, ByVal userState As Object)
        If (Me.getFormulaSearchOperationCompleted Is Nothing) Then
            Me.getFormulaSearchOperationCompleted = AddressOf Me.OngetFormulaSearchOperationCompleted
        End If
        ' Reuses the cached getFormulaSearchOperationCompleted delegate, which is created on the
        ' first asynchronous call only.
        Me.InvokeAsync("getFormulaSearch", New Object() {strMixCd, strCalSet}, Me.getFormulaSearchOperationCompleted, userState)
    End Sub
    
    Private Sub OngetFormulaSearchOperationCompleted(ByVal arg As Object)
        If (Not (Me.getFormulaSearchCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' getFormulaSearchCompleted is raised once for each finished call, carrying that
            ' call's userState.
            RaiseEvent getFormulaSearchCompleted(Me, New getFormulaSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends strDepth and then strSender as strings and returns a DataTable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getSelPigment_Load", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getSelPigment_Load(ByVal strDepth As String, ByVal strSender As String) As System.Data.DataTable
        ' The parameter names become the element names, so the service must expect elements named
        ' strDepth and strSender.
        Dim results() As Object = Me.Invoke("getSelPigment_Load", New Object() {strDepth, strSender})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub getSelPigment_LoadAsync(ByVal strDepth As String, ByVal strSender As String)
        Me.getSelPigment_LoadAsync(strDepth, strSender, Nothing)
    End Sub
    
    Public Overloads Sub getSelPigment_LoadAsync(ByVal strDepth As String, ByVal strSender As String, ByVal userState As Object)
        If (Me.getSelPigment_LoadOperationCompleted Is Nothing) Then
            Me.getSelPigment_LoadOperationCompleted = AddressOf Me.OngetSelPigment_LoadOperationCompleted
        End If
        ' Starts without blocking; if the same non-null userState is still pending from an earlier
        ' call, the base class throws here instead.
        Me.InvokeAsync("getSelPigment_Load", New Object() {strDepth, strSender}, Me.getSelPigment_LoadOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSelPigment_LoadOperationCompleted(ByVal arg As Object)
        If (Not (Me.getSelPigment_LoadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getSelPigment_LoadCompleted(Me, New getSelPigment_LoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same arguments and order as getColorMixHeaderData_Free, but a separate operation with its
    ''' own reply table.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getUcLoadData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getUcLoadData(ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String) As System.Data.DataTable
        ' A two-item array with the formula code first; reversing the order would send each value
        ' under the other element.
        Dim results() As Object = Me.Invoke("getUcLoadData", New Object() {wk_FormulaCode, wk_PaintTy})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub getUcLoadDataAsync(ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String)
        Me.getUcLoadDataAsync(wk_FormulaCode, wk_PaintTy, Nothing)
    End Sub
    
    Public Overloads Sub getUcLoadDataAsync(ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String, ByVal userState As Object)
        If (Me.getUcLoadDataOperationCompleted Is Nothing) Then
            Me.getUcLoadDataOperationCompleted = AddressOf Me.OngetUcLoadDataOperationCompleted
        End If
        ' Sends the same arguments as the blocking form; the result arrives through
        ' getUcLoadDataCompleted.
        Me.InvokeAsync("getUcLoadData", New Object() {wk_FormulaCode, wk_PaintTy}, Me.getUcLoadDataOperationCompleted, userState)
    End Sub
    
    Private Sub OngetUcLoadDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.getUcLoadDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getUcLoadDataCompleted(Me, New getUcLoadDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes three strings, with LanguageType placed before the formula code and paint type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getUcFormulaInfo_Load", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getUcFormulaInfo_Load(ByVal LanguageType As String, ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String) As System.Data.DataTable
        ' Three-item array whose order mirrors the parameter list: language first, then formula
        ' code, then paint type.
        Dim results() As Object = Me.Invoke("getUcFormulaInfo_Load", New Object() {LanguageType, wk_FormulaCode, wk_PaintTy})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub getUcFormulaInfo_LoadAsync(ByVal LanguageType As String, ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String)
        Me.getUcFormulaInfo_LoadAsync(LanguageType, wk_FormulaCode, wk_PaintTy, Nothing)
    End Sub
    
    Public Overloads Sub getUcFormulaInfo_LoadAsync(ByVal LanguageType As String, ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String, ByVal userState As Object)
        If (Me.getUcFormulaInfo_LoadOperationCompleted Is Nothing) Then
            Me.getUcFormulaInfo_LoadOperationCompleted = AddressOf Me.OngetUcFormulaInfo_LoadOperationCompleted
        End If
        ' The asynchronous form keeps the same three-item order, so both paths produce identical
        ' requests.
        Me.InvokeAsync("getUcFormulaInfo_Load", New Object() {LanguageType, wk_FormulaCode, wk_PaintTy}, Me.getUcFormulaInfo_LoadOperationCompleted, userState)
    End Sub
    
    Private Sub OngetUcFormulaInfo_LoadOperationCompleted(ByVal arg As Object)
        If (Not (Me.getUcFormulaInfo_LoadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getUcFormulaInfo_LoadCompleted(Me, New getUcFormulaInfo_LoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Single-argument operation that returns a DataTable for the given paint type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getColumnSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getColumnSet(ByVal tmpPaintTy As String) As System.Data.DataTable
        ' A one-element array; even a single argument must be wrapped in an Object array for
        ' Invoke.
        Dim results() As Object = Me.Invoke("getColumnSet", New Object() {tmpPaintTy})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub getColumnSetAsync(ByVal tmpPaintTy As String)
        Me.getColumnSetAsync(tmpPaintTy, Nothing)
    End Sub
    
    Public Overloads Sub getColumnSetAsync(ByVal tmpPaintTy As String, ByVal userState As Object)
        If (Me.getColumnSetOperationCompleted Is Nothing) Then
            Me.getColumnSetOperationCompleted = AddressOf Me.OngetColumnSetOperationCompleted
        End If
        ' Passes userState through so the getColumnSetCompleted handler can match replies to
        ' requests.
        Me.InvokeAsync("getColumnSet", New Object() {tmpPaintTy}, Me.getColumnSetOperationCompleted, userState)
    End Sub
    
    Private Sub OngetColumnSetOperationCompleted(ByVal arg As Object)
        If (Not (Me.getColumnSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getColumnSetCompleted(Me, New getColumnSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a mix code and then a paint type and returns the detail rows as a DataTable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getMixDetailloadData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getMixDetailloadData(ByVal tmpMixCd As String, ByVal tmpPaintTy As String) As System.Data.DataTable
        ' The argument array must stay aligned with tmpMixCd and tmpPaintTy.
        Dim results() As Object = Me.Invoke("getMixDetailloadData", New Object() {tmpMixCd, tmpPaintTy})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub getMixDetailloadDataAsync(ByVal tmpMixCd As String, ByVal tmpPaintTy As String)
        Me.getMixDetailloadDataAsync(tmpMixCd, tmpPaintTy, Nothing)
    End Sub
    
    Public Overloads Sub getMixDetailloadDataAsync(ByVal tmpMixCd As String, ByVal tmpPaintTy As String, ByVal userState As Object)
        If (Me.getMixDetailloadDataOperationCompleted Is Nothing) Then
            Me.getMixDetailloadDataOperationCompleted = AddressOf Me.OngetMixDetailloadDataOperationCompleted
        End If
        ' If no handler is attached to getMixDetailloadDataCompleted when the call finishes, the
        ' reply is discarded.
        Me.InvokeAsync("getMixDetailloadData", New Object() {tmpMixCd, tmpPaintTy}, Me.getMixDetailloadDataOperationCompleted, userState)
    End Sub
    
    Private Sub OngetMixDetailloadDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.getMixDetailloadDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getMixDetailloadDataCompleted(Me, New getMixDetailloadDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends four strings, ending with the user id, and returns an Integer from the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setSAMPLE_ChoiceMixcd_Update", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setSAMPLE_ChoiceMixcd_Update(ByVal strSample_m_idx As String, ByVal strSearch_m_idx As String, ByVal strChoice As String, ByVal wk_UserID As String) As Integer
        Dim results() As Object = Me.Invoke("setSAMPLE_ChoiceMixcd_Update", New Object() {strSample_m_idx, strSearch_m_idx, strChoice, wk_UserID})
        ' Unboxes the Integer reply; the meaning of the number is defined by the service.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub setSAMPLE_ChoiceMixcd_UpdateAsync(ByVal strSample_m_idx As String, ByVal strSearch_m_idx As String, ByVal strChoice As String, ByVal wk_UserID As String)
        Me.setSAMPLE_ChoiceMixcd_UpdateAsync(strSample_m_idx, strSearch_m_idx, strChoice, wk_UserID, Nothing)
    End Sub
    
    Public Overloads Sub setSAMPLE_ChoiceMixcd_UpdateAsync(ByVal strSample_m_idx As String, ByVal strSearch_m_idx As String, ByVal strChoice As String, ByVal wk_UserID As String, ByVal userState As Object)
        If (Me.setSAMPLE_ChoiceMixcd_UpdateOperationCompleted Is Nothing) Then
            Me.setSAMPLE_ChoiceMixcd_UpdateOperationCompleted = AddressOf Me.OnsetSAMPLE_ChoiceMixcd_UpdateOperationCompleted
        End If
        ' Four-item array in the same order as the blocking form, ending with wk_UserID.
        Me.InvokeAsync("setSAMPLE_ChoiceMixcd_Update", New Object() {strSample_m_idx, strSearch_m_idx, strChoice, wk_UserID}, Me.setSAMPLE_ChoiceMixcd_UpdateOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetSAMPLE_ChoiceMixcd_UpdateOperationCompleted(ByVal arg As Object)
        If (Not (Me.setSAMPLE_ChoiceMixcd_UpdateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is True when the call was cancelled before finishing; in that case Results
            ' holds no value.
            RaiseEvent setSAMPLE_ChoiceMixcd_UpdateCompleted(Me, New setSAMPLE_ChoiceMixcd_UpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Five string parameters: two index values, a step, a memo and the user id, sent in that
    ''' order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/setSAMPLE_SEARCH_DETAIL_MEMO_Update", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setSAMPLE_SEARCH_DETAIL_MEMO_Update(ByVal strSearch_idx As String, ByVal strSearch_m_idx As String, ByVal strStep As String, ByVal strMemo As String, ByVal wk_UserID As String) As Integer
        ' A five-item array; its length and order must match the parameter list exactly, or values
        ' land in the wrong elements.
        Dim results() As Object = Me.Invoke("setSAMPLE_SEARCH_DETAIL_MEMO_Update", New Object() {strSearch_idx, strSearch_m_idx, strStep, strMemo, wk_UserID})
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub setSAMPLE_SEARCH_DETAIL_MEMO_UpdateAsync(ByVal strSearch_idx As String, ByVal strSearch_m_idx As String, ByVal strStep As String, ByVal strMemo As String, ByVal wk_UserID As String)
        Me.setSAMPLE_SEARCH_DETAIL_MEMO_UpdateAsync(strSearch_idx, strSearch_m_idx, strStep, strMemo, wk_UserID, Nothing)
    End Sub
    
    Public Overloads Sub setSAMPLE_SEARCH_DETAIL_MEMO_UpdateAsync(ByVal strSearch_idx As String, ByVal strSearch_m_idx As String, ByVal strStep As String, ByVal strMemo As String, ByVal wk_UserID As String, ByVal userState As Object)
        If (Me.setSAMPLE_SEARCH_DETAIL_MEMO_UpdateOperationCompleted Is Nothing) Then
            Me.setSAMPLE_SEARCH_DETAIL_MEMO_UpdateOperationCompleted = AddressOf Me.OnsetSAMPLE_SEARCH_DETAIL_MEMO_UpdateOperationCompleted
        End If
        ' The asynchronous form repeats the five-item array unchanged and adds userState as a
        ' separate argument.
        Me.InvokeAsync("setSAMPLE_SEARCH_DETAIL_MEMO_Update", New Object() {strSearch_idx, strSearch_m_idx, strStep, strMemo, wk_UserID}, Me.setSAMPLE_SEARCH_DETAIL_MEMO_UpdateOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetSAMPLE_SEARCH_DETAIL_MEMO_UpdateOperationCompleted(ByVal arg As Object)
        If (Not (Me.setSAMPLE_SEARCH_DETAIL_MEMO_UpdateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setSAMPLE_SEARCH_DETAIL_MEMO_UpdateCompleted(Me, New setSAMPLE_SEARCH_DETAIL_MEMO_UpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a table name, a type and two values, and returns a DataSet rather than a single table.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getLoginFormula", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getLoginFormula(ByVal srcTable As String, ByVal strType As String, ByVal strValue1 As String, ByVal strValue2 As String) As System.Data.DataSet
        ' The four strings are paired with the parameters by position, and srcTable comes first.
        Dim results() As Object = Me.Invoke("getLoginFormula", New Object() {srcTable, strType, strValue1, strValue2})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub getLoginFormulaAsync(ByVal srcTable As String, ByVal strType As String, ByVal strValue1 As String, ByVal strValue2 As String)
        Me.getLoginFormulaAsync(srcTable, strType, strValue1, strValue2, Nothing)
    End Sub
    
    Public Overloads Sub getLoginFormulaAsync(ByVal srcTable As String, ByVal strType As String, ByVal strValue1 As String, ByVal strValue2 As String, ByVal userState As Object)
        If (Me.getLoginFormulaOperationCompleted Is Nothing) Then
            Me.getLoginFormulaOperationCompleted = AddressOf Me.OngetLoginFormulaOperationCompleted
        End If
        ' Runs in the background; a failed request is reported through the Error argument of
        ' getLoginFormulaCompleted, not thrown here.
        Me.InvokeAsync("getLoginFormula", New Object() {srcTable, strType, strValue1, strValue2}, Me.getLoginFormulaOperationCompleted, userState)
    End Sub
    
    Private Sub OngetLoginFormulaOperationCompleted(ByVal arg As Object)
        If (Not (Me.getLoginFormulaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getLoginFormulaCompleted(Me, New getLoginFormulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends srcTable and the sql string to the service unchanged and returns whatever DataSet the
    ''' service builds.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/queryExce", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function queryExce(ByVal srcTable As String, ByVal sql As String) As System.Data.DataSet
        ' The sql text travels as a plain string element; this method does not inspect or change
        ' it.
        Dim results() As Object = Me.Invoke("queryExce", New Object() {srcTable, sql})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub queryExceAsync(ByVal srcTable As String, ByVal sql As String)
        Me.queryExceAsync(srcTable, sql, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the same lazy-callback pattern, caching a delegate to OnqueryExceOperationCompleted
    ''' in queryExceOperationCompleted.
    ''' </summary>
    Public Overloads Sub queryExceAsync(ByVal srcTable As String, ByVal sql As String, ByVal userState As Object)
        If (Me.queryExceOperationCompleted Is Nothing) Then
            Me.queryExceOperationCompleted = AddressOf Me.OnqueryExceOperationCompleted
        End If
        ' Passes srcTable and sql in parameter order along with userState; the call returns before
        ' the reply arrives.
        Me.InvokeAsync("queryExce", New Object() {srcTable, sql}, Me.queryExceOperationCompleted, userState)
    End Sub
    
End Class
