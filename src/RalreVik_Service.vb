' Provides a SOAP client for a remote telephony account API, built on SoapHttpClientProtocol so
' that each call is sent as a SOAP request over HTTP to the endpoint held in Url. The constructor
' reads that endpoint from application settings and decides whether default credentials apply. The
' shadowed Url and UseDefaultCredentials properties share one flag. Credentials switched on
' automatically for a local file-system endpoint are dropped when the endpoint later moves
' elsewhere, while a value the caller set is left alone. The class is partial and also declares
' one callback field and one Completed event per operation for asynchronous use.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="RalreVik_Binding", [Namespace]:="https://voip.ms/api/wsdl")>  _
Partial Public Class RalreVik_Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each OperationCompleted field holds a SendOrPostCallback, a delegate that takes a single
    ''' Object state argument and can be posted through a SynchronizationContext or AsyncOperation.
    ''' Each field is named for the same operation as its Completed event, for example
    ''' addChargeOperationCompleted and addChargeCompleted.
    ''' </summary>
    Private addChargeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private addPaymentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private cancelDIDOperationCompleted As System.Threading.SendOrPostCallback
    
    Private connectDIDOperationCompleted As System.Threading.SendOrPostCallback
    
    Private createSubAccountOperationCompleted As System.Threading.SendOrPostCallback
    
    Private createVoicemailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private delCallbackOperationCompleted As System.Threading.SendOrPostCallback
    
    Private delCallerIDFilteringOperationCompleted As System.Threading.SendOrPostCallback
    
    Private delDISAOperationCompleted As System.Threading.SendOrPostCallback
    
    Private delForwardingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private delIVROperationCompleted As System.Threading.SendOrPostCallback
    
    Private delMessagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private delPhonebookOperationCompleted As System.Threading.SendOrPostCallback
    
    Private delRecordingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private delRingGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private delSIPURIOperationCompleted As System.Threading.SendOrPostCallback
    
    Private delSubAccountOperationCompleted As System.Threading.SendOrPostCallback
    
    Private delTimeConditionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private delVoicemailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getAllowedCodecsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getAuthTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getBalanceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getBalanceManagementOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCallAccountsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCallbacksOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCallBillingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCallerIDFilteringOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCallTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCarriersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCDROperationCompleted As System.Threading.SendOrPostCallback
    
    Private getChargesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getClientPackagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getClientsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCountriesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getDepositsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getDeviceTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getDIDCountriesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getDIDsCANOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getDIDsInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getDIDsInternationalGeographicOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getDIDsInternationalNationalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getDIDsInternationalTollFreeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getDIDsUSAOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getDISAsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getDTMFModesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getForwardingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getInternationalTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getIPOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getIVRsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getLanguagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getLockInternationalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getMusicOnHoldOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getNATOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getPackagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getPhonebookOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getPlayInstructionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getProtocolsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getProvincesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getRateCentersCANOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getRateCentersUSAOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getRatesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getRecordingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getRegistrationStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getResellerBalanceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getResellerCDROperationCompleted As System.Threading.SendOrPostCallback
    
    Private getRingGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getRoutesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getServersInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getSIPURIsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getStatesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getSubAccountsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getTimeConditionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getTimezonesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getVoicemailsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getVoicemailSetupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private orderDIDOperationCompleted As System.Threading.SendOrPostCallback
    
    Private orderDIDInternationalGeographicOperationCompleted As System.Threading.SendOrPostCallback
    
    Private orderDIDInternationalNationalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private orderDIDInternationalTollFreeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private orderDIDVirtualOperationCompleted As System.Threading.SendOrPostCallback
    
    Private orderTollFreeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private orderVanityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private searchDIDsCANOperationCompleted As System.Threading.SendOrPostCallback
    
    Private searchDIDsUSAOperationCompleted As System.Threading.SendOrPostCallback
    
    Private searchTollFreeCanUSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private searchTollFreeUSAOperationCompleted As System.Threading.SendOrPostCallback
    
    Private searchVanityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setCallbackOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setCallerIDFilteringOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setClientOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setDIDInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setDIDPOPOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setDIDRoutingOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' False means the current UseDefaultCredentials value was chosen automatically by the
    ''' constructor for a local file-system endpoint. True means the caller set it, or the endpoint
    ''' was not local at construction, so the Url setter must not change it.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    '''<remarks/>
    Public Sub New()
        ' The base constructor has to run before any property is touched, because the Url and
        ' credential setters below read and write base state.
        MyBase.New
        ' The endpoint comes from the application's settings. The assignment goes through the
        ' shadowed Url setter while the flag still holds its default False, so the setter's check
        ' runs against whatever base Url exists at that moment.
        Me.Url = My.MySettings.Default.RalreVik_cynotec_RalreVik_Service
        ' A local file-system endpoint is given default credentials automatically. Any other
        ' endpoint gets no automatic credential change here.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            ' The shadowed setter sets the flag to True as a side effect, which is why the next
            ' line has to run after this one.
            Me.UseDefaultCredentials = true
            ' The flag is reset to False after the setter set it, marking the credentials as
            ' automatic. Without this reset, moving the client later to a remote URL would keep
            ' default credentials switched on.
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' The flag is set to True for a non-local endpoint, so no later Url change will touch
            ' UseDefaultCredentials.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows, not Overrides, so the credential handling below runs only when the client is
    ''' reached through a RalreVik_Service reference. A reference typed as SoapHttpClientProtocol
    ''' goes straight to the base Url and skips it.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            ' Reading the Url returns the base value unchanged; only setting it has extra logic.
            Return MyBase.Url
        End Get
        Set
            ' All three conditions must hold: the old endpoint is local, the credentials were
            ' chosen automatically, and the new endpoint is not local. For example, a client
            ' constructed for a local path and then pointed at an http address ends up with
            ' UseDefaultCredentials False. If the caller had set UseDefaultCredentials at any
            ' point, the flag is True and the value is kept.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' The base property is written directly so that the flag stays False; going
                ' through the shadowed setter would mark this automatic change as the caller's
                ' choice.
                MyBase.UseDefaultCredentials = false
            End If
            ' The new address is stored only after the check, because the check has to read the
            ' old base Url.
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base property so that every assignment through this class also records that the
    ''' value was chosen explicitly.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            ' Reading the property returns the base value; the flag only changes when the property
            ' is set.
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            ' The value is passed through to the base protocol, which applies it to the HTTP
            ' requests it sends.
            MyBase.UseDefaultCredentials = value
            ' Any assignment sets the flag, including setting False or setting the value it
            ' already has. After that, the Url setter never changes UseDefaultCredentials again.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    '''<remarks/>
    Public Event addChargeCompleted As addChargeCompletedEventHandler
    
    '''<remarks/>
    Public Event addPaymentCompleted As addPaymentCompletedEventHandler
    
    '''<remarks/>
    Public Event cancelDIDCompleted As cancelDIDCompletedEventHandler
    
    '''<remarks/>
    Public Event connectDIDCompleted As connectDIDCompletedEventHandler
    
    '''<remarks/>
    Public Event createSubAccountCompleted As createSubAccountCompletedEventHandler
    
    '''<remarks/>
    Public Event createVoicemailCompleted As createVoicemailCompletedEventHandler
    
    '''<remarks/>
    Public Event delCallbackCompleted As delCallbackCompletedEventHandler
    
    '''<remarks/>
    Public Event delCallerIDFilteringCompleted As delCallerIDFilteringCompletedEventHandler
    
    '''<remarks/>
    Public Event delDISACompleted As delDISACompletedEventHandler
    
    '''<remarks/>
    Public Event delForwardingCompleted As delForwardingCompletedEventHandler
    
    '''<remarks/>
    Public Event delIVRCompleted As delIVRCompletedEventHandler
    
    '''<remarks/>
    Public Event delMessagesCompleted As delMessagesCompletedEventHandler
    
    '''<remarks/>
    Public Event delPhonebookCompleted As delPhonebookCompletedEventHandler
    
    '''<remarks/>
    Public Event delRecordingCompleted As delRecordingCompletedEventHandler
    
    '''<remarks/>
    Public Event delRingGroupCompleted As delRingGroupCompletedEventHandler
    
    '''<remarks/>
    Public Event delSIPURICompleted As delSIPURICompletedEventHandler
    
    '''<remarks/>
    Public Event delSubAccountCompleted As delSubAccountCompletedEventHandler
    
    '''<remarks/>
    Public Event delTimeConditionCompleted As delTimeConditionCompletedEventHandler
    
    '''<remarks/>
    Public Event delVoicemailCompleted As delVoicemailCompletedEventHandler
    
    '''<remarks/>
    Public Event getAllowedCodecsCompleted As getAllowedCodecsCompletedEventHandler
    
    '''<remarks/>
    Public Event getAuthTypesCompleted As getAuthTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event getBalanceCompleted As getBalanceCompletedEventHandler
    
    '''<remarks/>
    Public Event getBalanceManagementCompleted As getBalanceManagementCompletedEventHandler
    
End Class
