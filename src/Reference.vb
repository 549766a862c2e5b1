Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class QUASAZO_SERVICE
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Caches the completion callback for asynchronous queryExceRow calls. It stays Nothing until
    ''' the first queryExceRowAsync call binds it to OnqueryExceRowOperationCompleted. Every later
    ''' call on this proxy instance reuses that one delegate instead of allocating a new one.
    ''' </summary>
    Private queryExceRowOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Same lazy cache for getColorMixHeaderDataKrAsync, filled on first use with
    ''' OngetColorMixHeaderDataKrOperationCompleted. Sharing one delegate across calls works because
    ''' each call carries its own userState and results inside the InvokeCompletedEventArgs it is
    ''' handed.
    ''' </summary>
    Private getColorMixHeaderDataKrOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Raised by OnqueryExceOperationCompleted with a DataSet result. VB backs this event with the
    ''' hidden field queryExceCompletedEvent, which that callback tests before building any
    ''' arguments.
    ''' </summary>
    Public Event queryExceCompleted As queryExceCompletedEventHandler
    
    ''' <summary>
    ''' Raised once for each finished queryExceRowAsync call, including failed and cancelled ones.
    ''' Handlers must check e.Error and e.Cancelled, or read e.Result and let it throw, because the
    ''' event fires either way.
    ''' </summary>
    Public Event queryExceRowCompleted As queryExceRowCompletedEventHandler
    
    ''' <summary>
    ''' Raised once for each finished getColorMixHeaderDataKrAsync call. The proxy posts completion
    ''' to the SynchronizationContext captured when the call started, so a call begun on a Windows
    ''' Forms UI thread runs its handler on that thread.
    ''' </summary>
    Public Event getColorMixHeaderDataKrCompleted As getColorMixHeaderDataKrCompletedEventHandler
    
    ''' <summary>
    ''' Completion callback for queryExce calls. SendOrPostCallback passes a single Object, so the
    ''' InvokeCompletedEventArgs arrives untyped and is repackaged here into the typed event
    ''' arguments.
    ''' </summary>
    Private Sub OnqueryExceOperationCompleted(ByVal arg As Object)
        ' Reads the event's backing field directly. With no handler attached, the finished result
        ' is dropped silently and no arguments object is created.
        If (Not (Me.queryExceCompletedEvent) Is Nothing) Then
            ' The cast holds because the base class hands an InvokeCompletedEventArgs to the
            ' callback given to InvokeAsync. Any other caller passing a different object would get
            ' an InvalidCastException here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied across unchanged. Results stays
            ' the raw Object array, so unwrapping and the error check wait until a handler reads
            ' Result.
            RaiseEvent queryExceCompleted(Me, New queryExceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binds the method to a document/literal, wrapped SOAP operation: the body is one element
    ''' named queryExceRow in the request namespace, with one child element per parameter, and the
    ''' first argument is sent as the SOAPAction. Wrapped style names child elements after the
    ''' parameters, so renaming sql changes the message the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/queryExceRow", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function queryExceRow(ByVal sql As String) As Integer
        ' Invoke finds this method by the name string to read the attribute above, so the string
        ' must equal the method's name. The Object array must list arguments in parameter order.
        Dim results() As Object = Me.Invoke("queryExceRow", New Object() {sql})
        ' The operation has one return value and no ByRef parameters, so results(0) is the only
        ' element. It carries the service's Integer.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Overload without userState; it forwards Nothing. The completion event's UserState is then
    ''' Nothing, so a handler cannot tell apart several calls started this way.
    ''' </summary>
    Public Overloads Sub queryExceRowAsync(ByVal sql As String)
        Me.queryExceRowAsync(sql, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the request and returns at once, and the outcome arrives later through
    ''' queryExceRowCompleted. userState is returned untouched in the event arguments and is also
    ''' the key CancelAsync uses to pick this call.
    ''' </summary>
    Public Overloads Sub queryExceRowAsync(ByVal sql As String, ByVal userState As Object)
        ' Lazy binding: the delegate is created on the first asynchronous call and then kept for
        ' the life of this proxy instance.
        If (Me.queryExceRowOperationCompleted Is Nothing) Then
            Me.queryExceRowOperationCompleted = AddressOf Me.OnqueryExceRowOperationCompleted
        End If
        ' Uses the same operation name and argument order as the synchronous queryExceRow, so both
        ' paths send identical SOAP requests.
        Me.InvokeAsync("queryExceRow", New Object() {sql}, Me.queryExceRowOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for queryExceRow. It follows the same steps as
    ''' OnqueryExceOperationCompleted but builds arguments whose Result is an Integer.
    ''' </summary>
    Private Sub OnqueryExceRowOperationCompleted(ByVal arg As Object)
        ' If nobody subscribed, the Integer from the response is discarded along with the
        ' InvokeCompletedEventArgs.
        If (Not (Me.queryExceRowCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The value is not unwrapped here; queryExceRowCompletedEventArgs.Result does that
            ' later and throws if Error is set or Cancelled is True.
            RaiseEvent queryExceRowCompleted(Me, New queryExceRowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped literal binding. wk_FormulaCode and wk_PaintTy become, in that order, the two
    ''' child elements of the getColorMixHeaderDataKr request element, so their names and order must
    ''' match what the service reads.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getColorMixHeaderDataKr", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getColorMixHeaderDataKr(ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String) As System.Data.DataTable
        ' Both strings are sent as given; the client does no trimming or checking of them before
        ' the request.
        Dim results() As Object = Me.Invoke("getColorMixHeaderDataKr", New Object() {wk_FormulaCode, wk_PaintTy})
        ' CType to a reference type leaves Nothing as Nothing, so a response without a table
        ' returns Nothing rather than throwing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Convenience overload, equivalent to passing Nothing as userState.
    ''' </summary>
    Public Overloads Sub getColorMixHeaderDataKrAsync(ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String)
        Me.getColorMixHeaderDataKrAsync(wk_FormulaCode, wk_PaintTy, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of getColorMixHeaderDataKr. It returns immediately and reports through
    ''' getColorMixHeaderDataKrCompleted on the synchronization context captured at this call.
    ''' </summary>
    Public Overloads Sub getColorMixHeaderDataKrAsync(ByVal wk_FormulaCode As String, ByVal wk_PaintTy As String, ByVal userState As Object)
        ' The first call binds the cached delegate; later calls skip the assignment and reuse it.
        If (Me.getColorMixHeaderDataKrOperationCompleted Is Nothing) Then
            Me.getColorMixHeaderDataKrOperationCompleted = AddressOf Me.OngetColorMixHeaderDataKrOperationCompleted
        End If
        ' The argument array order matches the synchronous method, so both forms build the same
        ' request.
        Me.InvokeAsync("getColorMixHeaderDataKr", New Object() {wk_FormulaCode, wk_PaintTy}, Me.getColorMixHeaderDataKrOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for getColorMixHeaderDataKr, run through the synchronization context
    ''' captured when the call began.
    ''' </summary>
    Private Sub OngetColorMixHeaderDataKrOperationCompleted(ByVal arg As Object)
        ' With no handler attached, no event arguments are built and the returned table is not
        ' kept anywhere.
        If (Not (Me.getColorMixHeaderDataKrCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments keep the raw Results array; the DataTable is only cast out when
            ' a handler reads Result.
            RaiseEvent getColorMixHeaderDataKrCompleted(Me, New getColorMixHeaderDataKrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Hides the base CancelAsync with a method that only forwards to it, so calling through a
    ''' QUASAZO_SERVICE reference or a base-class reference does the same thing. To cancel a call,
    ''' pass the same userState object that was given to its Async method.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Returns True only when url is an absolute URI whose host equals localhost, compared ignoring
    ''' case, and whose port is 1024 or higher. Every other outcome is False or an exception from
    ''' the Uri constructor.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Nothing, or the String.Empty reference, returns False before reaching the Uri
        ' constructor, which would throw for Nothing.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' Throws UriFormatException for relative or malformed text, so such input produces an
        ' exception rather than False.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class

''' <summary>
''' Typed completion arguments whose Result is a DataSet. AsyncCompletedEventArgs supplies Error,
''' Cancelled and UserState, and this class adds only the raw results array. DebuggerStepThrough
''' makes the debugger step over its members, and DesignerCategory("code") makes design tools open
''' the class as code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getBrandCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Object array from InvokeCompletedEventArgs.Results as received; only element 0 is
    ''' ever read, and only by Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Declared Friend, so only code in this assembly can create these arguments. The exception,
    ''' cancelled flag and userState are passed straight to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor stores Error, Cancelled and UserState, which
        ' RaiseExceptionIfNecessary checks on every Result read.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference without unwrapping it, so building the arguments never
        ' throws, even for a failed call.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read-only and evaluated on each access. Each read repeats the error check and returns the
    ''' same DataSet object, so a change made by one reader is seen by the next.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws TargetInvocationException wrapping Error when the call failed, and
            ' InvalidOperationException when it was cancelled. This check must come before the
            ' array access so failures surface as these exceptions.
            Me.RaiseExceptionIfNecessary
            ' Element 0 is the operation's return value; if the response held Nothing, Result is
            ' Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet result, built the same way as getBrandCompletedEventArgs. Reading e.Result after a
''' failed call throws instead of returning Nothing, so handlers should check e.Error first or wrap
''' the read in a Try.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getLoginCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet result. e.UserState is whatever object was supplied when the operation started, so one
''' handler serving several pending calls can use it to match each result to its request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getSampleMasterLoadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet result. The getter needs results to hold at least one element, which a successful
''' response carrying one return value provides.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getAutoBrandAndSearchButtonCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Same structure as the DataSet variants, but Result is typed as a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCCMDatatoDataGridViewCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The cast below raises InvalidCastException if element 0 holds anything other than a
    ''' DataTable, such as a DataSet.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through the reference cast unchanged, so handlers should test for
            ' Nothing before reading Rows. An empty table and Nothing are separate outcomes.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments whose Result is an Integer; otherwise the class works like the DataSet and
''' DataTable variants above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setSAMPLE_MASTER_searchMasterIdx_UpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Integer is a value type, so unlike the DataTable and DataSet variants this property never
    ''' returns Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' CType from Object to Integer turns a Nothing element into 0, so a missing value and
            ' a real 0 look the same. A boxed Integer unboxes directly.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. Reading Result on a cancelled call throws InvalidOperationException, so handlers
''' of calls that may be cancelled should test e.Cancelled before touching Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setSAMPLE_MASTER_Name_UpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. This is one of four classes whose names begin with getTonerTabControlToStep;
''' they have identical bodies and differ only in name, so each completion event keeps its own
''' handler type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getTonerTabControlToStepIdxCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. Result rethrows on every read, so a handler that reads it twice after a
''' failure gets two exceptions, not a cached Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getTonerTabControlToStepItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. A failure is wrapped in TargetInvocationException rather than rethrown as is,
''' so handlers catching a specific exception type must look at InnerException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getTonerTabControlToStepCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result, reachable only after the error and cancellation checks in Result have passed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getTonerTabControlToStepItemDetailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Integer result for this delete operation. The service decides what the number means; this class
''' only passes it on, turning Nothing into 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setDPI_AUTO_SAMPLE_SEARCH_ALL_DeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. The constructor never inspects its arguments, so a Nothing results array fails
''' only later, when Result indexes it on a call that neither failed nor was cancelled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setDPI_AUTO_SAMPLE_SEARCH_DETAILS_DeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. e.UserState lets a handler tell which of several pending calls has finished.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_DeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. Reading Result inside the handler is the point where a service fault for this
''' call becomes an exception in client code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. exception, cancelled and userState go to the base constructor in that order,
''' matching the AsyncCompletedEventArgs signature.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setDPI_AUTO_SAMPLE_SEARCH_MASTER_DeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. Like every class here it exposes no setter, so a handler cannot replace the
''' value that later readers see.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setDPI_AUTO_SAMPLE_MASTER_DeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result of the insert call. e.Error can be read without throwing, which makes it the
''' non-throwing way to test for failure before reading Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setSampleAvg_InsertCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. No field besides results is added, so all state other than the return value
''' lives in the base class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setSAMPLE_MASTER_UpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. The error check runs inside the getter, so code that never reads Result never
''' sees a failure unless it inspects e.Error.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERTCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. A Nothing return becomes 0 through CType, the same as in the other Integer
''' variants.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERTCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Although its name suggests a save, its Result is a DataTable, cast out of the response exactly
''' as in the query variants.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class saveCCMDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. Handlers should check for Nothing, since the reference cast does not turn a
''' missing value into an empty table.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. Each read returns the same table object, so edits made to it by one reader
''' persist for the next.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getSaveDPI_AUTO_SAMPLE_SEARCH_MASTERCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. Reading Result after cancellation throws InvalidOperationException, not
''' TargetInvocationException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERTCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. An element of any other type in results(0) ends the read with
''' InvalidCastException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. Boxed Integer values unbox directly, and Nothing becomes 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERTCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' DataSet result. The whole set is returned, so a handler selects the table it needs from Tables
''' by index or name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getMixRateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. It is created with a Friend constructor, so code outside this assembly only
''' receives these objects and cannot construct them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getDPI_AUTO_SAMPLE_SEARCH_TrialCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. The getter checks for errors before indexing, so a failed call never reaches
''' the cast.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getDPI_AUTO_SAMPLE_SEARCH_DETAIL_TrialCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Integer result of the delete call. The value comes from the service and this class applies no
''' range or sign check to it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setCorrectDETAILS_DeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. A handler that ignores e.Error and reads Result gets the failure as a
''' TargetInvocationException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setCorrectDETAILS_InsertCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. Error, Cancelled and UserState come from the base class and stay readable
''' without triggering the check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setCorrectDETAIL_InsertCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result of the update call. A Nothing element reads as 0 here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setCorrectDETAIL_UpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. Result has no cache and repeats the check and the cast on every access.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setCorrectDETAIL_LAB_InsertCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. The results array is stored by reference, exactly as received.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setCorrect_UpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. A cancelled call throws from Result even if results happens to hold a table.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCorrectCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. Handlers should separate a Nothing Result from a table with zero rows, since
''' the cast keeps them distinct.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getSAMPLE_SEARCH_DETAIL_LAB_deltaECompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. Only element 0 of results is used; any further elements would be ignored.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getSAMPLE_SEARCH_DETAIL_LAB_deltaE_SingleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Integer result of the update call. Reading it is the first place a server-side failure for this
''' call is thrown.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setSAMPLE_SEARCH_DETAIL_LAB_deltaE_UpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. Value-type unboxing means Result can never be Nothing here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setSAMPLE_SEARCH_MASTER_search_d_idx_UpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. The base class keeps UserState so several updates in flight can be matched to
''' their completions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setDPI_AUTO_SAMPLE_SEARCH_DETAIL_UpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result, unwrapped only after RaiseExceptionIfNecessary confirms the call neither failed
''' nor was cancelled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setDPI_AUTO_SAMPLE_SEARCH_MASTER_UpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. Nothing in the response and an actual 0 cannot be told apart through Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_UpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result of the delete call. The class is read-only after construction.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_DeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. A response carrying another type fails the cast with InvalidCastException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getGravityCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. The same table instance is returned on every read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getColorMixHeaderDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataSet result. Handlers pick tables out of the set; the class itself does no table selection.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getConTainerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet result. On failure the getter throws before touching results.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getTonerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet result. A Nothing DataSet passes through unchanged, so handlers must test for it before
''' reading Tables.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getTotalRateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. e.Error is the non-throwing way to test for failure.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getTonerNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataSet result. Each read rechecks Error and Cancelled before returning the set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getUnitpriceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. CType maps a Nothing element to 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setReCalculationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. It has the same structure as setReCalculationCompletedEventArgs but is a
''' separate type, so each completion event keeps its own handler signature.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setReCaculrateAddCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' DataSet result. Reading it after cancellation throws InvalidOperationException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getTonerPriceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. The stored array is not copied or inspected when constructed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getDeltaECompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. A failure is rethrown wrapped, and the original exception is available as
''' InnerException or through e.Error.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getGradientColorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. Element 0 is the only value read from the response array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCodeNmCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. Nothing stays Nothing through the cast, so handlers should guard before using
''' Rows or Columns.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getColorMixHeaderData_FreeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Integer result of the insert call. Nothing becomes 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setRdataCCMInsertCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. No setter exists, so every reader sees the table taken from the response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getFormulaSearchCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result, read only after the error and cancellation checks pass.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getSelPigment_LoadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. Error and Cancelled live in the base class and can be tested without
''' triggering an exception.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getUcLoadDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. A wrong element type ends the read with InvalidCastException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getUcFormulaInfo_LoadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. Repeated reads return the same object and repeat the checks each time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getColumnSetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' DataTable result. The constructor is Friend, and it only stores its arguments.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getMixDetailloadDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Integer result of the update call. It unboxes directly, and Nothing becomes 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setSAMPLE_ChoiceMixcd_UpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Integer result. A failure is thrown from the getter, never from the constructor.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setSAMPLE_SEARCH_DETAIL_MEMO_UpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' DataSet result. Handlers pick the tables they need from the returned set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getLoginFormulaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Built by OnqueryExceOperationCompleted from the InvokeCompletedEventArgs of a finished call.
''' Result returns the DataSet from the response after the usual error and cancellation checks.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class queryExceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Built by OnqueryExceRowOperationCompleted. Result carries the same Integer that the synchronous
''' queryExceRow returns, with Nothing read as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class queryExceRowCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Built by OngetColorMixHeaderDataKrOperationCompleted. Result gives the same DataTable that the
''' synchronous getColorMixHeaderDataKr returns, or Nothing if the response held none.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getColorMixHeaderDataKrCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for completions whose arguments carry a DataSet from getBrand.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getBrandCompletedEventHandler(ByVal sender As Object, ByVal e As getBrandCompletedEventArgs)

''' <summary>
''' Handler signature taking getLoginCompletedEventArgs, whose Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getLoginCompletedEventHandler(ByVal sender As Object, ByVal e As getLoginCompletedEventArgs)

''' <summary>
''' Handler signature for getSampleMasterLoad completions; e.Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getSampleMasterLoadCompletedEventHandler(ByVal sender As Object, ByVal e As getSampleMasterLoadCompletedEventArgs)

''' <summary>
''' Handler signature for getAutoBrandAndSearchButton completions; e.Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getAutoBrandAndSearchButtonCompletedEventHandler(ByVal sender As Object, ByVal e As getAutoBrandAndSearchButtonCompletedEventArgs)

''' <summary>
''' Handler signature whose e.Result is a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getCCMDatatoDataGridViewCompletedEventHandler(ByVal sender As Object, ByVal e As getCCMDatatoDataGridViewCompletedEventArgs)

''' <summary>
''' Handler signature whose e.Result is an Integer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setSAMPLE_MASTER_searchMasterIdx_UpdateCompletedEventHandler(ByVal sender As Object, ByVal e As setSAMPLE_MASTER_searchMasterIdx_UpdateCompletedEventArgs)

''' <summary>
''' Handler signature for setSAMPLE_MASTER_Name_Update completions; e.Result is an Integer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setSAMPLE_MASTER_Name_UpdateCompletedEventHandler(ByVal sender As Object, ByVal e As setSAMPLE_MASTER_Name_UpdateCompletedEventArgs)

''' <summary>
''' Handler signature whose e.Result is a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getTonerTabControlToStepIdxCompletedEventHandler(ByVal sender As Object, ByVal e As getTonerTabControlToStepIdxCompletedEventArgs)

''' <summary>
''' Handler signature for getTonerTabControlToStepItem completions, with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getTonerTabControlToStepItemCompletedEventHandler(ByVal sender As Object, ByVal e As getTonerTabControlToStepItemCompletedEventArgs)

''' <summary>
''' Handler signature for getTonerTabControlToStep completions, with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getTonerTabControlToStepCompletedEventHandler(ByVal sender As Object, ByVal e As getTonerTabControlToStepCompletedEventArgs)

''' <summary>
''' Handler signature for the StepItemDetail variant, with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getTonerTabControlToStepItemDetailCompletedEventHandler(ByVal sender As Object, ByVal e As getTonerTabControlToStepItemDetailCompletedEventArgs)

''' <summary>
''' Handler signature whose e.Result is an Integer from the delete call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setDPI_AUTO_SAMPLE_SEARCH_ALL_DeleteCompletedEventHandler(ByVal sender As Object, ByVal e As setDPI_AUTO_SAMPLE_SEARCH_ALL_DeleteCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setDPI_AUTO_SAMPLE_SEARCH_DETAILS_DeleteCompletedEventHandler(ByVal sender As Object, ByVal e As setDPI_AUTO_SAMPLE_SEARCH_DETAILS_DeleteCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_DeleteCompletedEventHandler(ByVal sender As Object, ByVal e As setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_DeleteCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteCompletedEventHandler(ByVal sender As Object, ByVal e As setDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setDPI_AUTO_SAMPLE_SEARCH_MASTER_DeleteCompletedEventHandler(ByVal sender As Object, ByVal e As setDPI_AUTO_SAMPLE_SEARCH_MASTER_DeleteCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setDPI_AUTO_SAMPLE_MASTER_DeleteCompletedEventHandler(ByVal sender As Object, ByVal e As setDPI_AUTO_SAMPLE_MASTER_DeleteCompletedEventArgs)

''' <summary>
''' Handler signature for setSampleAvg_Insert completions, with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setSampleAvg_InsertCompletedEventHandler(ByVal sender As Object, ByVal e As setSampleAvg_InsertCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setSAMPLE_MASTER_UpdateCompletedEventHandler(ByVal sender As Object, ByVal e As setSAMPLE_MASTER_UpdateCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERTCompletedEventHandler(ByVal sender As Object, ByVal e As saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERTCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERTCompletedEventHandler(ByVal sender As Object, ByVal e As saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERTCompletedEventArgs)

''' <summary>
''' Handler signature whose e.Result is a DataTable, even though the name suggests a save.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub saveCCMDataCompletedEventHandler(ByVal sender As Object, ByVal e As saveCCMDataCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILCompletedEventHandler(ByVal sender As Object, ByVal e As getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getSaveDPI_AUTO_SAMPLE_SEARCH_MASTERCompletedEventHandler(ByVal sender As Object, ByVal e As getSaveDPI_AUTO_SAMPLE_SEARCH_MASTERCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERTCompletedEventHandler(ByVal sender As Object, ByVal e As saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERTCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILSCompletedEventHandler(ByVal sender As Object, ByVal e As getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILSCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERTCompletedEventHandler(ByVal sender As Object, ByVal e As saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERTCompletedEventArgs)

''' <summary>
''' Handler signature whose e.Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getMixRateCompletedEventHandler(ByVal sender As Object, ByVal e As getMixRateCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getDPI_AUTO_SAMPLE_SEARCH_TrialCompletedEventHandler(ByVal sender As Object, ByVal e As getDPI_AUTO_SAMPLE_SEARCH_TrialCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getDPI_AUTO_SAMPLE_SEARCH_DETAIL_TrialCompletedEventHandler(ByVal sender As Object, ByVal e As getDPI_AUTO_SAMPLE_SEARCH_DETAIL_TrialCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setCorrectDETAILS_DeleteCompletedEventHandler(ByVal sender As Object, ByVal e As setCorrectDETAILS_DeleteCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setCorrectDETAILS_InsertCompletedEventHandler(ByVal sender As Object, ByVal e As setCorrectDETAILS_InsertCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setCorrectDETAIL_InsertCompletedEventHandler(ByVal sender As Object, ByVal e As setCorrectDETAIL_InsertCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setCorrectDETAIL_UpdateCompletedEventHandler(ByVal sender As Object, ByVal e As setCorrectDETAIL_UpdateCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setCorrectDETAIL_LAB_InsertCompletedEventHandler(ByVal sender As Object, ByVal e As setCorrectDETAIL_LAB_InsertCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setCorrect_UpdateCompletedEventHandler(ByVal sender As Object, ByVal e As setCorrect_UpdateCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getCorrectCompletedEventHandler(ByVal sender As Object, ByVal e As getCorrectCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getSAMPLE_SEARCH_DETAIL_LAB_deltaECompletedEventHandler(ByVal sender As Object, ByVal e As getSAMPLE_SEARCH_DETAIL_LAB_deltaECompletedEventArgs)

''' <summary>
''' Handler signature for the single-row deltaE variant, with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getSAMPLE_SEARCH_DETAIL_LAB_deltaE_SingleCompletedEventHandler(ByVal sender As Object, ByVal e As getSAMPLE_SEARCH_DETAIL_LAB_deltaE_SingleCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setSAMPLE_SEARCH_DETAIL_LAB_deltaE_UpdateCompletedEventHandler(ByVal sender As Object, ByVal e As setSAMPLE_SEARCH_DETAIL_LAB_deltaE_UpdateCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setSAMPLE_SEARCH_MASTER_search_d_idx_UpdateCompletedEventHandler(ByVal sender As Object, ByVal e As setSAMPLE_SEARCH_MASTER_search_d_idx_UpdateCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setDPI_AUTO_SAMPLE_SEARCH_DETAIL_UpdateCompletedEventHandler(ByVal sender As Object, ByVal e As setDPI_AUTO_SAMPLE_SEARCH_DETAIL_UpdateCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setDPI_AUTO_SAMPLE_SEARCH_MASTER_UpdateCompletedEventHandler(ByVal sender As Object, ByVal e As setDPI_AUTO_SAMPLE_SEARCH_MASTER_UpdateCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_UpdateCompletedEventHandler(ByVal sender As Object, ByVal e As setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_UpdateCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_DeleteCompletedEventHandler(ByVal sender As Object, ByVal e As setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_DeleteCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getGravityCompletedEventHandler(ByVal sender As Object, ByVal e As getGravityCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getColorMixHeaderDataCompletedEventHandler(ByVal sender As Object, ByVal e As getColorMixHeaderDataCompletedEventArgs)

''' <summary>
''' Handler signature whose e.Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getConTainerCompletedEventHandler(ByVal sender As Object, ByVal e As getConTainerCompletedEventArgs)

''' <summary>
''' Handler signature whose e.Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getTonerCompletedEventHandler(ByVal sender As Object, ByVal e As getTonerCompletedEventArgs)

''' <summary>
''' Handler signature whose e.Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getTotalRateCompletedEventHandler(ByVal sender As Object, ByVal e As getTotalRateCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getTonerNameCompletedEventHandler(ByVal sender As Object, ByVal e As getTonerNameCompletedEventArgs)

''' <summary>
''' Handler signature whose e.Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getUnitpriceCompletedEventHandler(ByVal sender As Object, ByVal e As getUnitpriceCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setReCalculationCompletedEventHandler(ByVal sender As Object, ByVal e As setReCalculationCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setReCaculrateAddCompletedEventHandler(ByVal sender As Object, ByVal e As setReCaculrateAddCompletedEventArgs)

''' <summary>
''' Handler signature whose e.Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getTonerPriceCompletedEventHandler(ByVal sender As Object, ByVal e As getTonerPriceCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getDeltaECompletedEventHandler(ByVal sender As Object, ByVal e As getDeltaECompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getGradientColorCompletedEventHandler(ByVal sender As Object, ByVal e As getGradientColorCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getCodeNmCompletedEventHandler(ByVal sender As Object, ByVal e As getCodeNmCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getColorMixHeaderData_FreeCompletedEventHandler(ByVal sender As Object, ByVal e As getColorMixHeaderData_FreeCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setRdataCCMInsertCompletedEventHandler(ByVal sender As Object, ByVal e As setRdataCCMInsertCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getFormulaSearchCompletedEventHandler(ByVal sender As Object, ByVal e As getFormulaSearchCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getSelPigment_LoadCompletedEventHandler(ByVal sender As Object, ByVal e As getSelPigment_LoadCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getUcLoadDataCompletedEventHandler(ByVal sender As Object, ByVal e As getUcLoadDataCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getUcFormulaInfo_LoadCompletedEventHandler(ByVal sender As Object, ByVal e As getUcFormulaInfo_LoadCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getColumnSetCompletedEventHandler(ByVal sender As Object, ByVal e As getColumnSetCompletedEventArgs)

''' <summary>
''' Handler signature with a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getMixDetailloadDataCompletedEventHandler(ByVal sender As Object, ByVal e As getMixDetailloadDataCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setSAMPLE_ChoiceMixcd_UpdateCompletedEventHandler(ByVal sender As Object, ByVal e As setSAMPLE_ChoiceMixcd_UpdateCompletedEventArgs)

''' <summary>
''' Handler signature with an Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub setSAMPLE_SEARCH_DETAIL_MEMO_UpdateCompletedEventHandler(ByVal sender As Object, ByVal e As setSAMPLE_SEARCH_DETAIL_MEMO_UpdateCompletedEventArgs)

''' <summary>
''' Handler signature whose e.Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getLoginFormulaCompletedEventHandler(ByVal sender As Object, ByVal e As getLoginFormulaCompletedEventArgs)

''' <summary>
''' Type of queryExceCompleted; RaiseEvent passes the proxy itself as sender, and e carries a
''' DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub queryExceCompletedEventHandler(ByVal sender As Object, ByVal e As queryExceCompletedEventArgs)

''' <summary>
''' Type of queryExceRowCompleted; sender is the proxy that started the call, and e.Result is the
''' Integer from the response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub queryExceRowCompletedEventHandler(ByVal sender As Object, ByVal e As queryExceRowCompletedEventArgs)

''' <summary>
''' Type of getColorMixHeaderDataKrCompleted; sender is the proxy, and e.Result is the returned
''' DataTable or Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub getColorMixHeaderDataKrCompletedEventHandler(ByVal sender As Object, ByVal e As getColorMixHeaderDataKrCompletedEventArgs)
