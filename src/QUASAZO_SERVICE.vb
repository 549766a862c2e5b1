' Client proxy for a SOAP web service, built on SoapHttpClientProtocol, which sends the service's
' operations over HTTP to the address in Url. The constructor takes that address from application
' settings. The shadowing Url and UseDefaultCredentials properties share the
' useDefaultCredentialsSetExplicitly flag. Through that flag, Windows default credentials switched
' on automatically for a local address are switched off again when the client moves to another
' address, but only if the caller never chose credentials directly. Per-operation
' SendOrPostCallback fields and completion events sit beside the operations for asynchronous
' calls.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="QUASAZO_SERVICESoap", [Namespace]:="http://tempuri.org/")>  _
Partial Public Class QUASAZO_SERVICE
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each field of this kind holds a SendOrPostCallback, the delegate type that a
    ''' SynchronizationContext uses to post work to the caller's context. There is one per service
    ''' operation, named after that operation.
    ''' </summary>
    Private getBrandOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getLoginOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getSampleMasterLoadOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getAutoBrandAndSearchButtonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCCMDatatoDataGridViewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setSAMPLE_MASTER_searchMasterIdx_UpdateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setSAMPLE_MASTER_Name_UpdateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getTonerTabControlToStepIdxOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getTonerTabControlToStepItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getTonerTabControlToStepOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getTonerTabControlToStepItemDetailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setDPI_AUTO_SAMPLE_SEARCH_ALL_DeleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setDPI_AUTO_SAMPLE_SEARCH_DETAILS_DeleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_DeleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setDPI_AUTO_SAMPLE_SEARCH_DETAIL_DeleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setDPI_AUTO_SAMPLE_SEARCH_MASTER_DeleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setDPI_AUTO_SAMPLE_MASTER_DeleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setSampleAvg_InsertOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setSAMPLE_MASTER_UpdateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private saveDPI_AUTO_SAMPLE_SEARCH_MASTER_INSERTOperationCompleted As System.Threading.SendOrPostCallback
    
    Private saveDPI_AUTO_SAMPLE_SEARCH_MASTER_ALL_INSERTOperationCompleted As System.Threading.SendOrPostCallback
    
    Private saveCCMDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getSaveDPI_AUTO_SAMPLE_SEARCH_MASTEROperationCompleted As System.Threading.SendOrPostCallback
    
    Private saveDPI_AUTO_SAMPLE_SEARCH_DETAIL_INSERTOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getSaveDPI_AUTO_SAMPLE_SEARCH_DETAILSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private saveDPI_AUTO_SAMPLE_SEARCH_DETAILS_INSERTOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getMixRateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getDPI_AUTO_SAMPLE_SEARCH_TrialOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getDPI_AUTO_SAMPLE_SEARCH_DETAIL_TrialOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setCorrectDETAILS_DeleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setCorrectDETAILS_InsertOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setCorrectDETAIL_InsertOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setCorrectDETAIL_UpdateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setCorrectDETAIL_LAB_InsertOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setCorrect_UpdateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCorrectOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getSAMPLE_SEARCH_DETAIL_LAB_deltaEOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getSAMPLE_SEARCH_DETAIL_LAB_deltaE_SingleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setSAMPLE_SEARCH_DETAIL_LAB_deltaE_UpdateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setSAMPLE_SEARCH_MASTER_search_d_idx_UpdateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setDPI_AUTO_SAMPLE_SEARCH_DETAIL_UpdateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setDPI_AUTO_SAMPLE_SEARCH_MASTER_UpdateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setDPI_AUTO_SAMPLE_SEARCH_DETAIL_LAB_UpdateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setDPI_AUTO_SAMPLE_SEARCH_DETAILS_Step_DeleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getGravityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getColorMixHeaderDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getConTainerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getTonerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getTotalRateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getTonerNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getUnitpriceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setReCalculationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setReCaculrateAddOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getTonerPriceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getDeltaEOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getGradientColorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCodeNmOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getColorMixHeaderData_FreeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setRdataCCMInsertOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getFormulaSearchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getSelPigment_LoadOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getUcLoadDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getUcFormulaInfo_LoadOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getColumnSetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getMixDetailloadDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setSAMPLE_ChoiceMixcd_UpdateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setSAMPLE_SEARCH_DETAIL_MEMO_UpdateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getLoginFormulaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Last of the per-operation callback fields; like the others, nothing in the shown code
    ''' assigns it.
    ''' </summary>
    Private queryExceOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Records whether UseDefaultCredentials was chosen by a caller (True) or switched on
    ''' automatically for a local address (False). The Url setter reads it to decide whether it may
    ''' undo the automatic choice.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    ''' <summary>
    ''' Builds a client for the address stored in the settings. It decides credentials from that
    ''' address and records whether the choice was automatic.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Goes through the shadowing Url property below, so that setter's credential check runs
        ' while the flag still has its initial False value.
        Me.Url = My.MySettings.Default.ColorBankFormula_QUASAZO_WebMethod_QUASAZO_SERVICE
        ' A local address gets default credentials, and the flag stays False to mark this as an
        ' automatic choice that a later change of address may reverse.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For any other address, the credential setting is left as the base class has it and
            ' counted as explicit, so later changes of Url never touch it.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows the base Url so that changing the address can also withdraw automatically enabled
    ''' credentials before the new address is stored.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' All three conditions must hold. The current address must be local, the credentials
            ' must not have been set by a caller, and the new address must not be local. Example:
            ' constructed with a local address (credentials True, flag False), then given a remote
            ' address, the credentials become False. If the caller had written
            ' UseDefaultCredentials at any point, the flag is True and nothing changes.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Writes the base property directly rather than through the shadowing setter, so
                ' the flag is not turned into an explicit choice.
                MyBase.UseDefaultCredentials = false
            End If
            ' The new address is stored only after the check, because the check needs the old
            ' address in MyBase.Url.
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base property so that every caller write is recorded as explicit.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            ' Set on every write, even one that stores the value already held. After this the Url
            ' setter never changes credentials again.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    ''' <summary>
    ''' Completion event for the getBrand operation, handled through a getBrandCompletedEventHandler
    ''' delegate. It pairs with the getBrandOperationCompleted field.
    ''' </summary>
    Public Event getBrandCompleted As getBrandCompletedEventHandler
    
    Public Event getLoginCompleted As getLoginCompletedEventHandler
    
    Public Event getSampleMasterLoadCompleted As getSampleMasterLoadCompletedEventHandler
    
    Public Event getAutoBrandAndSearchButtonCompleted As getAutoBrandAndSearchButtonCompletedEventHandler
    
    Public Event getCCMDatatoDataGridViewCompleted As getCCMDatatoDataGridViewCompletedEventHandler
    
    ''' <summary>
    ''' Last of the completion events, for the setSAMPLE_MASTER_searchMasterIdx_Update operation. It
    ''' pairs with the setSAMPLE_MASTER_searchMasterIdx_UpdateOperationCompleted field.
    ''' </summary>
    Public Event setSAMPLE_MASTER_searchMasterIdx_UpdateCompleted As setSAMPLE_MASTER_searchMasterIdx_UpdateCompletedEventHandler
End Class
