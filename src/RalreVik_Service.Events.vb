Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class RalreVik_Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event getCallAccountsCompleted As getCallAccountsCompletedEventHandler
    
    '''<remarks/>
    Public Event getCallbacksCompleted As getCallbacksCompletedEventHandler
    
    '''<remarks/>
    Public Event getCallBillingCompleted As getCallBillingCompletedEventHandler
    
    '''<remarks/>
    Public Event getCallerIDFilteringCompleted As getCallerIDFilteringCompletedEventHandler
    
    '''<remarks/>
    Public Event getCallTypesCompleted As getCallTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event getCarriersCompleted As getCarriersCompletedEventHandler
    
    '''<remarks/>
    Public Event getCDRCompleted As getCDRCompletedEventHandler
    
    '''<remarks/>
    Public Event getChargesCompleted As getChargesCompletedEventHandler
    
    '''<remarks/>
    Public Event getClientPackagesCompleted As getClientPackagesCompletedEventHandler
    
    '''<remarks/>
    Public Event getClientsCompleted As getClientsCompletedEventHandler
    
    '''<remarks/>
    Public Event getCountriesCompleted As getCountriesCompletedEventHandler
    
    '''<remarks/>
    Public Event getDepositsCompleted As getDepositsCompletedEventHandler
    
    '''<remarks/>
    Public Event getDeviceTypesCompleted As getDeviceTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event getDIDCountriesCompleted As getDIDCountriesCompletedEventHandler
    
    '''<remarks/>
    Public Event getDIDsCANCompleted As getDIDsCANCompletedEventHandler
    
    '''<remarks/>
    Public Event getDIDsInfoCompleted As getDIDsInfoCompletedEventHandler
    
    '''<remarks/>
    Public Event getDIDsInternationalGeographicCompleted As getDIDsInternationalGeographicCompletedEventHandler
    
    '''<remarks/>
    Public Event getDIDsInternationalNationalCompleted As getDIDsInternationalNationalCompletedEventHandler
    
    '''<remarks/>
    Public Event getDIDsInternationalTollFreeCompleted As getDIDsInternationalTollFreeCompletedEventHandler
    
    '''<remarks/>
    Public Event getDIDsUSACompleted As getDIDsUSACompletedEventHandler
    
    '''<remarks/>
    Public Event getDISAsCompleted As getDISAsCompletedEventHandler
    
    '''<remarks/>
    Public Event getDTMFModesCompleted As getDTMFModesCompletedEventHandler
    
    '''<remarks/>
    Public Event getForwardingsCompleted As getForwardingsCompletedEventHandler
    
    '''<remarks/>
    Public Event getInternationalTypesCompleted As getInternationalTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event getIPCompleted As getIPCompletedEventHandler
    
    '''<remarks/>
    Public Event getIVRsCompleted As getIVRsCompletedEventHandler
    
    '''<remarks/>
    Public Event getLanguagesCompleted As getLanguagesCompletedEventHandler
    
    '''<remarks/>
    Public Event getLockInternationalCompleted As getLockInternationalCompletedEventHandler
    
    '''<remarks/>
    Public Event getMusicOnHoldCompleted As getMusicOnHoldCompletedEventHandler
    
    '''<remarks/>
    Public Event getNATCompleted As getNATCompletedEventHandler
    
    '''<remarks/>
    Public Event getPackagesCompleted As getPackagesCompletedEventHandler
    
    '''<remarks/>
    Public Event getPhonebookCompleted As getPhonebookCompletedEventHandler
    
    '''<remarks/>
    Public Event getPlayInstructionsCompleted As getPlayInstructionsCompletedEventHandler
    
    '''<remarks/>
    Public Event getProtocolsCompleted As getProtocolsCompletedEventHandler
    
    '''<remarks/>
    Public Event getProvincesCompleted As getProvincesCompletedEventHandler
    
    '''<remarks/>
    Public Event getRateCentersCANCompleted As getRateCentersCANCompletedEventHandler
    
    '''<remarks/>
    Public Event getRateCentersUSACompleted As getRateCentersUSACompletedEventHandler
    
    '''<remarks/>
    Public Event getRatesCompleted As getRatesCompletedEventHandler
    
    '''<remarks/>
    Public Event getRecordingsCompleted As getRecordingsCompletedEventHandler
    
    '''<remarks/>
    Public Event getRegistrationStatusCompleted As getRegistrationStatusCompletedEventHandler
    
    '''<remarks/>
    Public Event getResellerBalanceCompleted As getResellerBalanceCompletedEventHandler
    
    '''<remarks/>
    Public Event getResellerCDRCompleted As getResellerCDRCompletedEventHandler
    
    '''<remarks/>
    Public Event getRingGroupsCompleted As getRingGroupsCompletedEventHandler
    
    '''<remarks/>
    Public Event getRoutesCompleted As getRoutesCompletedEventHandler
    
    '''<remarks/>
    Public Event getServersInfoCompleted As getServersInfoCompletedEventHandler
    
    '''<remarks/>
    Public Event getSIPURIsCompleted As getSIPURIsCompletedEventHandler
    
    '''<remarks/>
    Public Event getStatesCompleted As getStatesCompletedEventHandler
    
    '''<remarks/>
    Public Event getSubAccountsCompleted As getSubAccountsCompletedEventHandler
    
    '''<remarks/>
    Public Event getTimeConditionsCompleted As getTimeConditionsCompletedEventHandler
    
    '''<remarks/>
    Public Event getTimezonesCompleted As getTimezonesCompletedEventHandler
    
    '''<remarks/>
    Public Event getVoicemailsCompleted As getVoicemailsCompletedEventHandler
    
    '''<remarks/>
    Public Event getVoicemailSetupsCompleted As getVoicemailSetupsCompletedEventHandler
    
    '''<remarks/>
    Public Event orderDIDCompleted As orderDIDCompletedEventHandler
    
End Class
