Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Each handler here takes the object that raised the event as sender and the outcome of one
''' asynchronous call as e. The args type is fixed per operation, so a handler written against
''' one args class fits only the matching delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub addChargeCompletedEventHandler(ByVal sender As Object, ByVal e As addChargeCompletedEventArgs)

''' <summary>
''' Handlers of this type run on whichever thread raises the event. The declaration fixes only the
''' signature.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub addPaymentCompletedEventHandler(ByVal sender As Object, ByVal e As addPaymentCompletedEventArgs)

''' <summary>
''' Being a Sub delegate, a handler cannot hand a value back to the raiser, so outcomes must be
''' stored elsewhere, as Example stores e in a shared field.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub cancelDIDCompletedEventHandler(ByVal sender As Object, ByVal e As cancelDIDCompletedEventArgs)

''' <summary>
''' Several handlers can share one event. They run in the order they were attached, and an exception
''' in one stops the ones after it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub connectDIDCompletedEventHandler(ByVal sender As Object, ByVal e As connectDIDCompletedEventArgs)

''' <summary>
''' Visual Basic also lets a handler that declares no parameters at all be attached with AddressOf,
''' dropping sender and e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub createSubAccountCompletedEventHandler(ByVal sender As Object, ByVal e As createSubAccountCompletedEventArgs)

''' <summary>
''' sender arrives typed as Object, so a handler must cast it, for example with DirectCast, before
''' calling members on it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub createVoicemailCompletedEventHandler(ByVal sender As Object, ByVal e As createVoicemailCompletedEventArgs)

''' <summary>
''' An event declared with this type holds Nothing until a handler is attached, and RaiseEvent skips
''' the call in that case.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub delCallbackCompletedEventHandler(ByVal sender As Object, ByVal e As delCallbackCompletedEventArgs)

''' <summary>
''' The delCallerIDFiltering and getCallerIDFiltering delegates take unrelated args classes, so one
''' handler method serves both only if it declares e as their shared base type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub delCallerIDFilteringCompletedEventHandler(ByVal sender As Object, ByVal e As delCallerIDFilteringCompletedEventArgs)

''' <summary>
''' A handler is attached with AddHandler and AddressOf, and RemoveHandler with the same method
''' detaches it again.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub delDISACompletedEventHandler(ByVal sender As Object, ByVal e As delDISACompletedEventArgs)

''' <summary>
''' e is passed ByVal, but it is a reference to one args object, so every attached handler sees the
''' same instance.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub delForwardingCompletedEventHandler(ByVal sender As Object, ByVal e As delForwardingCompletedEventArgs)

''' <summary>
''' A lambda such as Sub(s, e) Console.WriteLine(e.Cancelled) fits here, with its parameter types
''' inferred from the delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub delIVRCompletedEventHandler(ByVal sender As Object, ByVal e As delIVRCompletedEventArgs)

''' <summary>
''' Through its e parameter a handler gets the call's Error, Cancelled, UserState and Result
''' together.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub delMessagesCompletedEventHandler(ByVal sender As Object, ByVal e As delMessagesCompletedEventArgs)

''' <summary>
''' delPhonebook and getPhonebook handlers are not interchangeable, because each delegate names its
''' own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub delPhonebookCompletedEventHandler(ByVal sender As Object, ByVal e As delPhonebookCompletedEventArgs)

''' <summary>
''' Invoking a delegate variable directly, rather than through RaiseEvent, throws
''' NullReferenceException if it holds Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub delRecordingCompletedEventHandler(ByVal sender As Object, ByVal e As delRecordingCompletedEventArgs)

''' <summary>
''' Two delegate types with the same shape are still distinct types, so an instance of another
''' handler type cannot be assigned here without wrapping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub delRingGroupCompletedEventHandler(ByVal sender As Object, ByVal e As delRingGroupCompletedEventArgs)

''' <summary>
''' A handler that only logs failures can read e.Error and never touch Result, which avoids the
''' exception Result raises on failure.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub delSIPURICompletedEventHandler(ByVal sender As Object, ByVal e As delSIPURICompletedEventArgs)

''' <summary>
''' The type permits Nothing for sender, so a handler that uses sender has to allow for it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub delSubAccountCompletedEventHandler(ByVal sender As Object, ByVal e As delSubAccountCompletedEventArgs)

''' <summary>
''' Matches delTimeConditionCompletedEventArgs only, a class unrelated to
''' setTimeConditionsCompletedEventArgs apart from their common base.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub delTimeConditionCompletedEventHandler(ByVal sender As Object, ByVal e As delTimeConditionCompletedEventArgs)

''' <summary>
''' A handler attached twice is called twice per raise, and each RemoveHandler removes one
''' attachment.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub delVoicemailCompletedEventHandler(ByVal sender As Object, ByVal e As delVoicemailCompletedEventArgs)

''' <summary>
''' A handler that loops over e.Result runs zero times for an empty array, while a Nothing Result
''' makes For Each throw NullReferenceException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getAllowedCodecsCompletedEventHandler(ByVal sender As Object, ByVal e As getAllowedCodecsCompletedEventArgs)

''' <summary>
''' Delegates are immutable: attaching a handler builds a new combined delegate rather than changing
''' the existing one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getAuthTypesCompletedEventHandler(ByVal sender As Object, ByVal e As getAuthTypesCompletedEventArgs)

''' <summary>
''' getBalance and getBalanceManagement have separate delegate and args types, so a handler for one
''' will not bind to the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As getBalanceCompletedEventArgs)

''' <summary>
''' Same shape as the getBalance handler above, yet not assignable to it. Each event needs a handler
''' declared for its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getBalanceManagementCompletedEventHandler(ByVal sender As Object, ByVal e As getBalanceManagementCompletedEventArgs)

''' <summary>
''' getCDR here and getResellerCDR further down each carry their own args class, so a handler shared
''' by both must take e As AsyncCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getCDRCompletedEventHandler(ByVal sender As Object, ByVal e As getCDRCompletedEventArgs)

''' <summary>
''' Exceptions thrown by a handler propagate back to whoever raised the event, not to the code that
''' started the call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getCallAccountsCompletedEventHandler(ByVal sender As Object, ByVal e As getCallAccountsCompletedEventArgs)

''' <summary>
''' Handler parameters must be ByVal to match; a handler with ByRef parameters does not fit this
''' delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getCallBillingCompletedEventHandler(ByVal sender As Object, ByVal e As getCallBillingCompletedEventArgs)

''' <summary>
''' Handlers can also be Shared methods, as Example's OnCompleted is, so no instance is needed to
''' attach one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getCallTypesCompletedEventHandler(ByVal sender As Object, ByVal e As getCallTypesCompletedEventArgs)

''' <summary>
''' getCallbacks and delCallback have different args classes, so the delCallback handler above does
''' not fit here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getCallbacksCompletedEventHandler(ByVal sender As Object, ByVal e As getCallbacksCompletedEventArgs)

''' <summary>
''' The getCallerIDFiltering reply reaches the handler through e. sender is only the raising object,
''' never the reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getCallerIDFilteringCompletedEventHandler(ByVal sender As Object, ByVal e As getCallerIDFilteringCompletedEventArgs)

''' <summary>
''' A handler need not match these types exactly: Visual Basic accepts it when each delegate
''' parameter type widens to the handler's.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getCarriersCompletedEventHandler(ByVal sender As Object, ByVal e As getCarriersCompletedEventArgs)

''' <summary>
''' e.UserState carries the token given when the call started, so one handler shared across calls
''' can route each outcome.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getChargesCompletedEventHandler(ByVal sender As Object, ByVal e As getChargesCompletedEventArgs)

''' <summary>
''' getClientPackages and getPackages take different args classes despite their similar names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getClientPackagesCompletedEventHandler(ByVal sender As Object, ByVal e As getClientPackagesCompletedEventArgs)

''' <summary>
''' A handler attached after the event was raised does not see that earlier outcome, because nothing
''' here stores it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getClientsCompletedEventHandler(ByVal sender As Object, ByVal e As getClientsCompletedEventArgs)

''' <summary>
''' An attached instance method is held by strong reference, so its object stays alive as long as
''' the event source keeps it attached.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getCountriesCompletedEventHandler(ByVal sender As Object, ByVal e As getCountriesCompletedEventArgs)

''' <summary>
''' getDIDCountries and getCountries use different args classes, so their handlers cannot be
''' swapped.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getDIDCountriesCompletedEventHandler(ByVal sender As Object, ByVal e As getDIDCountriesCompletedEventArgs)

''' <summary>
''' getDIDsCAN, getDIDsUSA and the three international variants below each have their own args class
''' and delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getDIDsCANCompletedEventHandler(ByVal sender As Object, ByVal e As getDIDsCANCompletedEventArgs)

''' <summary>
''' A getDIDsInfo handler must test e.Cancelled as well as e.Error, since Result throws in both
''' cases.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getDIDsInfoCompletedEventHandler(ByVal sender As Object, ByVal e As getDIDsInfoCompletedEventArgs)

''' <summary>
''' The long name matters only at compile time. The delegate is the same two-parameter Sub shape as
''' every other handler type here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getDIDsInternationalGeographicCompletedEventHandler(ByVal sender As Object, ByVal e As getDIDsInternationalGeographicCompletedEventArgs)

''' <summary>
''' A handler written for getDIDsInternationalGeographic will not bind here, because its e type is a
''' different sibling class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getDIDsInternationalNationalCompletedEventHandler(ByVal sender As Object, ByVal e As getDIDsInternationalNationalCompletedEventArgs)

''' <summary>
''' The TollFree variant also stands alone; AsyncCompletedEventArgs is the only e type that fits all
''' three international handlers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getDIDsInternationalTollFreeCompletedEventHandler(ByVal sender As Object, ByVal e As getDIDsInternationalTollFreeCompletedEventArgs)

''' <summary>
''' getDIDsUSA and searchDIDsUSA share neither delegate nor args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getDIDsUSACompletedEventHandler(ByVal sender As Object, ByVal e As getDIDsUSACompletedEventArgs)

''' <summary>
''' getDISAs is the plural partner of delDISA above, but the two args classes are separate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getDISAsCompletedEventHandler(ByVal sender As Object, ByVal e As getDISAsCompletedEventArgs)

''' <summary>
''' Calling the delegate's Invoke runs all attached handlers in turn before returning to the caller.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getDTMFModesCompletedEventHandler(ByVal sender As Object, ByVal e As getDTMFModesCompletedEventArgs)

''' <summary>
''' A handler that tests e.Error IsNot Nothing first can report the failure without the
''' TargetInvocationException wrapping that Result adds.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getDepositsCompletedEventHandler(ByVal sender As Object, ByVal e As getDepositsCompletedEventArgs)

''' <summary>
''' Because the signature fixes e's type, a handler reads e.Result directly, with no cast from the
''' base args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getDeviceTypesCompletedEventHandler(ByVal sender As Object, ByVal e As getDeviceTypesCompletedEventArgs)

''' <summary>
''' getForwardings pairs with delForwarding above in name only; neither handler fits the other's
''' delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getForwardingsCompletedEventHandler(ByVal sender As Object, ByVal e As getForwardingsCompletedEventArgs)

''' <summary>
''' A handler can detach itself with RemoveHandler from inside its own body. The current raise still
''' finishes with the delegate it began with.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getIPCompletedEventHandler(ByVal sender As Object, ByVal e As getIPCompletedEventArgs)

''' <summary>
''' getIVRs and delIVR have separate args types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getIVRsCompletedEventHandler(ByVal sender As Object, ByVal e As getIVRsCompletedEventArgs)

''' <summary>
''' A handler shared by concurrent calls can tell their outcomes apart only through e.UserState or
''' sender.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getInternationalTypesCompletedEventHandler(ByVal sender As Object, ByVal e As getInternationalTypesCompletedEventArgs)

''' <summary>
''' Handlers can be written as multiline lambdas. Capturing local variables in them keeps those
''' variables alive while the handler stays attached.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getLanguagesCompletedEventHandler(ByVal sender As Object, ByVal e As getLanguagesCompletedEventArgs)

''' <summary>
''' The getLockInternational reply comes through e.Result like every other operation's, as an Object
''' array the handler must interpret.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getLockInternationalCompletedEventHandler(ByVal sender As Object, ByVal e As getLockInternationalCompletedEventArgs)

''' <summary>
''' AddHandler inside a loop attaches the same method once per pass, so it then runs that many times
''' per raise.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getMusicOnHoldCompletedEventHandler(ByVal sender As Object, ByVal e As getMusicOnHoldCompletedEventArgs)

''' <summary>
''' A getNAT handler receives the args instance by reference. Keeping it after the handler returns
''' keeps its reply array alive too.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getNATCompletedEventHandler(ByVal sender As Object, ByVal e As getNATCompletedEventArgs)

''' <summary>
''' getPackages and getClientPackages stay distinct types even if their replies look alike.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getPackagesCompletedEventHandler(ByVal sender As Object, ByVal e As getPackagesCompletedEventArgs)

''' <summary>
''' getPhonebook handlers cannot be reused for delPhonebook or setPhonebook, since each has its own
''' args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getPhonebookCompletedEventHandler(ByVal sender As Object, ByVal e As getPhonebookCompletedEventArgs)

''' <summary>
''' sender is declared Object rather than a service type, so the delegate places no requirement on
''' what raised the event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getPlayInstructionsCompletedEventHandler(ByVal sender As Object, ByVal e As getPlayInstructionsCompletedEventArgs)

''' <summary>
''' A handler declaring e As Object also binds in Visual Basic, but then needs a cast to reach
''' Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getProtocolsCompletedEventHandler(ByVal sender As Object, ByVal e As getProtocolsCompletedEventArgs)

''' <summary>
''' getProvinces and getStates are separate delegate types; a handler fits both only through a
''' shared base-type parameter.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getProvincesCompletedEventHandler(ByVal sender As Object, ByVal e As getProvincesCompletedEventArgs)

''' <summary>
''' getRateCentersCAN and getRateCentersUSA below differ only in their args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getRateCentersCANCompletedEventHandler(ByVal sender As Object, ByVal e As getRateCentersCANCompletedEventArgs)

''' <summary>
''' Pairs with getRateCentersCAN above. A handler for both must declare e as AsyncCompletedEventArgs
''' and so loses Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getRateCentersUSACompletedEventHandler(ByVal sender As Object, ByVal e As getRateCentersUSACompletedEventArgs)

''' <summary>
''' An exception thrown by a getRates handler is not caught by the args class; it goes to the
''' raiser.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getRatesCompletedEventHandler(ByVal sender As Object, ByVal e As getRatesCompletedEventArgs)

''' <summary>
''' getRecordings and delRecording use separate args types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getRecordingsCompletedEventHandler(ByVal sender As Object, ByVal e As getRecordingsCompletedEventArgs)

''' <summary>
''' Each read of e.Result repeats the error check, so a handler can store it in a local and read it
''' once.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getRegistrationStatusCompletedEventHandler(ByVal sender As Object, ByVal e As getRegistrationStatusCompletedEventArgs)

''' <summary>
''' getResellerBalance has its own args class, apart from getBalance and getBalanceManagement.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getResellerBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As getResellerBalanceCompletedEventArgs)

''' <summary>
''' getResellerCDR handlers do not fit getCDR's delegate, and the reverse also fails.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getResellerCDRCompletedEventHandler(ByVal sender As Object, ByVal e As getResellerCDRCompletedEventArgs)

''' <summary>
''' getRingGroups and delRingGroup take different args classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getRingGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As getRingGroupsCompletedEventArgs)

''' <summary>
''' A handler may run while the starting code is blocked, as Example's Main waits on an event until
''' its handler signals.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getRoutesCompletedEventHandler(ByVal sender As Object, ByVal e As getRoutesCompletedEventArgs)

''' <summary>
''' getSIPURIs and delSIPURI differ in args type, so their handlers are not shared.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getSIPURIsCompletedEventHandler(ByVal sender As Object, ByVal e As getSIPURIsCompletedEventArgs)

''' <summary>
''' The delegate imposes no time limit; a handler runs only when something raises the event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getServersInfoCompletedEventHandler(ByVal sender As Object, ByVal e As getServersInfoCompletedEventArgs)

''' <summary>
''' getStates is its own type, so a getCountries handler cannot be attached here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getStatesCompletedEventHandler(ByVal sender As Object, ByVal e As getStatesCompletedEventArgs)

''' <summary>
''' createSubAccount, delSubAccount and getSubAccounts each have a separate delegate and args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getSubAccountsCompletedEventHandler(ByVal sender As Object, ByVal e As getSubAccountsCompletedEventArgs)

''' <summary>
''' getTimeConditions uses its own args class, distinct from delTimeCondition above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getTimeConditionsCompletedEventHandler(ByVal sender As Object, ByVal e As getTimeConditionsCompletedEventArgs)

''' <summary>
''' A handler taking e As EventArgs also binds under relaxed conversion, since the args class
''' derives from it through AsyncCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getTimezonesCompletedEventHandler(ByVal sender As Object, ByVal e As getTimezonesCompletedEventArgs)

''' <summary>
''' getVoicemailSetups and getVoicemails below are separate types despite the shared prefix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getVoicemailSetupsCompletedEventHandler(ByVal sender As Object, ByVal e As getVoicemailSetupsCompletedEventArgs)

''' <summary>
''' getVoicemails handlers do not fit createVoicemail or delVoicemail.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub getVoicemailsCompletedEventHandler(ByVal sender As Object, ByVal e As getVoicemailsCompletedEventArgs)

''' <summary>
''' orderDID's handler gets orderDIDCompletedEventArgs, and each orderDID variant below has its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub orderDIDCompletedEventHandler(ByVal sender As Object, ByVal e As orderDIDCompletedEventArgs)

''' <summary>
''' The international order variants mirror the three getDIDsInternational delegates but use their
''' own args classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub orderDIDInternationalGeographicCompletedEventHandler(ByVal sender As Object, ByVal e As orderDIDInternationalGeographicCompletedEventArgs)

''' <summary>
''' A handler for orderDIDInternationalNational cannot serve the Geographic or TollFree order calls.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub orderDIDInternationalNationalCompletedEventHandler(ByVal sender As Object, ByVal e As orderDIDInternationalNationalCompletedEventArgs)

''' <summary>
''' orderDIDInternationalTollFree has its own pair of types, apart from orderTollFree further down.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub orderDIDInternationalTollFreeCompletedEventHandler(ByVal sender As Object, ByVal e As orderDIDInternationalTollFreeCompletedEventArgs)

''' <summary>
''' No other delegate here takes orderDIDVirtualCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub orderDIDVirtualCompletedEventHandler(ByVal sender As Object, ByVal e As orderDIDVirtualCompletedEventArgs)

''' <summary>
''' orderTollFree and searchTollFreeUSA have separate types, so one typed handler cannot serve both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub orderTollFreeCompletedEventHandler(ByVal sender As Object, ByVal e As orderTollFreeCompletedEventArgs)

''' <summary>
''' orderVanity pairs with searchVanity below by name only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub orderVanityCompletedEventHandler(ByVal sender As Object, ByVal e As orderVanityCompletedEventArgs)

''' <summary>
''' searchDIDsCAN and searchDIDsUSA differ only in their args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub searchDIDsCANCompletedEventHandler(ByVal sender As Object, ByVal e As searchDIDsCANCompletedEventArgs)

''' <summary>
''' A handler attached as a lambda can be removed only if the same delegate instance is kept and
''' passed to RemoveHandler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub searchDIDsUSACompletedEventHandler(ByVal sender As Object, ByVal e As searchDIDsUSACompletedEventArgs)

''' <summary>
''' searchTollFreeCanUS and searchTollFreeUSA take separate args classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub searchTollFreeCanUSCompletedEventHandler(ByVal sender As Object, ByVal e As searchTollFreeCanUSCompletedEventArgs)

''' <summary>
''' Pairs with searchTollFreeCanUS above; only the base args type lets one handler serve both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub searchTollFreeUSACompletedEventHandler(ByVal sender As Object, ByVal e As searchTollFreeUSACompletedEventArgs)

''' <summary>
''' searchVanity handlers receive searchVanityCompletedEventArgs, whose Result works like every
''' other args class's here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub searchVanityCompletedEventHandler(ByVal sender As Object, ByVal e As searchVanityCompletedEventArgs)

''' <summary>
''' setCallbackCompletedEventArgs derives from System.ComponentModel.AsyncCompletedEventArgs.
''' Under Visual Basic's relaxed delegate conversion, a handler that declares e as that base
''' type also fits here. Such a handler sees Error, Cancelled and UserState, but not Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub setCallbackCompletedEventHandler(ByVal sender As Object, ByVal e As setCallbackCompletedEventArgs)

''' <summary>
''' The args class below follows the same rule: test e.Error and e.Cancelled before touching
''' e.Result, because Result throws in both cases.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub setCallerIDFilteringCompletedEventHandler(ByVal sender As Object, ByVal e As setCallerIDFilteringCompletedEventArgs)

''' <summary>
''' Handlers for this delegate get setClientCompletedEventArgs, whose Result gives back only the
''' first reply slot.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub setClientCompletedEventHandler(ByVal sender As Object, ByVal e As setClientCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class addChargeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply slots from the finished call. Only index 0 is ever read, so for {r0, r1} the value r1
    ''' is carried but unreachable.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Worked case: results = {New Object(){"a", "b"}} returns that same two-element array,
            ' and results = {Nothing} returns Nothing with no error.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class addPaymentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The constructor validates nothing. If an exception is also passed, Result throws before it
    ''' ever indexes the array, so a bad array then goes unnoticed.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' Error is tested before Cancelled, so a call recorded as both failed and cancelled
            ' throws TargetInvocationException, not InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class cancelDIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState read back exactly what is passed here, and reading them
        ' never throws, unlike Result.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' No cache: each read runs the check and the cast again and returns whatever array is in slot
    ''' 0 at that moment.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class connectDIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array itself, so replacing results(0) afterward changes what Result
        ' returns.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' results = {New String(){"x"}} passes the cast through array covariance. The returned
            ' Object() is still a String array, so storing an Integer into it throws
            ' ArrayTypeMismatchException.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class createSubAccountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Friend access also means no class outside this assembly can derive from this one, because a
    ''' derived class must call an accessible base constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' A value-type array in slot 0, such as New Integer(){1}, is not covariant with
            ' Object() and raises InvalidCastException.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class createVoicemailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private and assigned only by the constructor, so after construction the reference never
    ''' changes.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' On failure the thrown TargetInvocationException wraps Error as its InnerException,
            ' so the original failure is one level down.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class delCallbackCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' userState passes through untouched and may be Nothing, in which case UserState reads
        ' Nothing.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Elements come back typed as Object, so a caller converts each one, for example
            ' CStr(e.Result(0)), and a wrong type fails at that conversion.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class delCallerIDFilteringCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Every args class here names this property Result, which is what lets Example read it
    ''' late-bound through CallByName without knowing the class.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            ' With cancelled True and no exception this throws InvalidOperationException, and the
            ' cast below is never reached.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class delDISACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' For results = {X}, X is the whole reply Result can expose; a longer array adds nothing
    ''' visible.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' results = {New Object(){}} returns an empty array, which is not an error, so callers
            ' that index Result(0) must check Length first.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class delForwardingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' All four arguments are stored as given; the class adds no state beyond the reply array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' Reading Error directly avoids this throw. Result is the only member that turns a
            ' recorded failure into an exception.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class delIVRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result returns the inner array, not a copy, so two reads give the same object and a change
    ''' made through one is seen by the other.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' The Object in results(0) is converted by CType, and Nothing converts to Nothing, so
            ' a missing reply comes back silently instead of raising.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class delMessagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' If both an exception and cancelled True are passed, both are kept: Cancelled reads True
        ' while Result throws for the exception.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Trace: results = {"ok"} passes the checks, then the String cannot be cast to
            ' Object() and InvalidCastException is thrown.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class delPhonebookCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' An array of reply parts; this class exposes only part 0, and that part is itself an array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' Because this runs on every read, a handler that reads Result inside a loop rethrows
            ' a recorded failure on each pass.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class delRecordingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Outside code never builds these; a handler only receives them, already filled.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast checks the runtime type of slot 0 only; the types of the elements inside
            ' the returned array are not checked.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class delRingGroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' No setter exists, so the reply can only be changed by writing into the array the constructor
    ''' received.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            ' Cancelled is consulted only when Error is Nothing, so a cancelled call that also has
            ' an error reports the error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class delSIPURICompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class offers no setters, so Error and Cancelled cannot change once the object
        ' exists.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' For results = {arr, extra}, Result returns arr, and extra stays private with no
            ' accessor.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class delSubAccountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 is the only slot given meaning, and it must hold Nothing or an array castable to
    ''' Object().
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' A failed call surfaces here as TargetInvocationException; catching that type and
            ' reading InnerException gives the original error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class delTimeConditionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Takes the reply and the error state independently, so a non-Nothing exception does not clear
    ''' results.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Since the stored array itself is returned, a caller that sorts or edits Result
            ' changes it for every later reader of this instance.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class delVoicemailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed as Object() rather than a specific reply type, so each element must be converted by
    ''' the reader.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            ' Runs before results is touched, so a failed call never reaches the index or the cast
            ' below.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getAllowedCodecsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is the reply; for example {New Object(){"a", "b", "c"}} gives a Result of Length 3.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' exception is Nothing for success; a non-Nothing value is what later makes Result throw.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getAuthTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read is independent: if the creator later fills slot 0, a Result read after that sees
    ''' the new value.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' A reply of New Object(){Nothing} is a one-element array holding Nothing; Result
            ' returns it and its Length is 1, not 0.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getBalanceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The same four-argument shape as every other args class here, so the creating code can build
    ''' any of them the same way.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' InvalidOperationException from a cancelled call carries no inner exception; only the
            ' failure case wraps one.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getBalanceManagementCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Unlike the base class state, this array has no public accessor apart from Result's view of
    ''' slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Trace: results = {New Object(){7}} returns one element, the Integer 7 boxed as
            ' Object.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCDRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps userState as given, so a handler can compare it by reference with
        ' the caller's token.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is not cached; if slot 0 changes between reads, the two reads return different
    ''' arrays.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCallAccountsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Declaring this Friend constructor means Visual Basic supplies no default constructor either.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' If slot 0 holds a String() or another reference-type array, the returned Object()
            ' points at that same array.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCallBillingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Assignment copies the reference only; the elements are neither copied nor inspected.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' The getter has no Try block, so whatever this throws goes straight to the reader of
            ' Result.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCallTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Its length is whatever the creator passed, and nothing checks that it holds at least one
    ''' slot until Result reads index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Worked case: results = {New Object(){"x"}, "y"} returns {"x"}, and "y" is ignored.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCallbacksCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' cancelled is stored as given; the class never derives it from exception.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Because Result throws on failure, code that reads only Result must catch, while code that
    ''' tests Error first need not.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCallerIDFilteringCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Nothing here links an instance to a request except the userState it is given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' Error first, then Cancelled: this order decides which exception a reader sees when
            ' both are set.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCarriersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 may hold Nothing, in which case Result is Nothing rather than an empty array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' CType performs a reference cast here and converts no elements, so an Integer() in
            ' slot 0 fails instead of being boxed element by element.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getChargesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' After this line the instance is complete, and no member changes results again.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading this property in a debugger watch also runs the check and can throw.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getClientPackagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A non-Nothing exception passed with a good reply still makes Result throw, so that reply
        ' is unreachable through this class.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' results = {New Object(){1, 2}} gives Result(1) = 2, boxed, which callers unbox with
            ' CInt.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getClientsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The class adds only the reply array to what the base class already holds.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' An exception here comes from the getter, so For Each over e.Result throws before the
            ' first iteration.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCountriesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private, and read by nothing but Result, so slots beyond 0 are dead data for outside code.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 passes CType as Nothing, and a For Each over that Result then
            ' throws NullReferenceException.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getDIDCountriesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result gives the array, not a count; an empty reply has Length 0 and raises nothing.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            ' TargetInvocationException is thrown even when Error is itself a
            ' TargetInvocationException, which adds another layer of wrapping.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getDIDsCANCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' MyBase.New must be the first statement in a Visual Basic constructor, so base state is
        ' set before the reply is stored.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Trace: results = {New Object(){"a"}}. The checks pass, CType sees an Object() and
            ' returns it unchanged, with Length 1.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getDIDsInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The field reference is set once; only the array's elements can change later.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' A cancelled call throws InvalidOperationException here, so the stored array is never
            ' handed out in that case.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getDIDsInternationalGeographicCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Four arguments map one to one: results to the field, the other three to the base
    ''' constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Object(), so assigning it to a String() variable needs an explicit cast that
            ' fails unless slot 0 really is a String array.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getDIDsInternationalNationalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The field is not ReadOnly, but no member other than the constructor assigns it.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' This is a base class method; the args class relies on it for both the failure and
            ' the cancel case.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getDIDsInternationalTollFreeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only a reply array of length 1 or more can be read, and slot 0 alone is exposed.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' results = {New Object(){Nothing, "b"}} returns two elements, the first Nothing,
            ' since the cast does not look inside the array.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getDIDsUSACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' exception Nothing with cancelled False is the only combination in which Result returns
        ' normally.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' After the check, each read does one array index and one cast.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getDISAsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' No Public or Protected constructor exists, so code outside this assembly receives instances
    ''' but never creates them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' A slot 0 holding an Object()() still casts, since a jagged array's elements are
            ' reference types and the array is covariant with Object().
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getDTMFModesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The same reference the creator holds, so if the creator later sets its slot 0 to
        ' Nothing, Result returns Nothing.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' A reader that wants to tell failure from cancel can catch TargetInvocationException
            ' and InvalidOperationException separately.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getDepositsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Nothing stops results(0) from being the same array as another instance's, since references
    ''' are stored as given.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' A reader that wants a private or typed copy must copy the elements out, since Result
            ' is the stored array itself.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getDeviceTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' exception is kept, not thrown; throwing happens only when Result is read.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The only member declared here; Error, Cancelled and UserState come from the base class.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getForwardingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The arguments after results go to the base constructor in its order: exception, cancelled,
    ''' userState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' results = {"text"}: a String is not an Object(), so the getter throws
            ' InvalidCastException though no error was recorded.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getIPCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Holding the array keeps the whole reply alive as long as this args object is referenced.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' With an exception recorded this throws on every read, so a failed Result can never
            ' be cached.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getIVRsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Typed Object() rather than a specific class, so the field can carry any reply the creator
    ''' builds.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' results = {New Object(){"a"}, New Object(){"b"}} returns {"a"}, and the second array
            ' stays unreachable.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getInternationalTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState lets a handler match this outcome to the call that started it; the class
        ' itself never reads it.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A property rather than a public field, so outside code cannot reach the reply without the
    ''' error check.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getLanguagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The only path that fills results; there is no public way to attach a reply after
    ''' construction.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' The InnerException of the thrown TargetInvocationException is the same object as
            ' Error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getLockInternationalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds the reply, which is itself an array; Result returns that inner array, not the
    ''' outer one.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Trace: outer {inner} with inner = New Object(){True}; Result returns inner, and
            ' Result(0) is the boxed Boolean True.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getMusicOnHoldCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' On a successful call, reading Result has no side effects beyond the check.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            ' A handler that tests e.Cancelled first can skip this throw and report the cancel its
            ' own way.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getNATCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' cancelled True is recorded even when exception is Nothing, and Result then throws
        ' InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Because CType returns the stored array, Object.ReferenceEquals(e.Result, e.Result)
            ' is True on a successful call.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getPackagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Instances are fixed after construction apart from the elements of the shared reply array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' The wrapper exception is created anew on each read, but its InnerException is always
            ' the stored Error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getPhonebookCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Meaning comes only from position: slot 0 is returned, the others are not.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' results = {New Object(){}} passes every check and returns a zero-length array.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getPlayInstructionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The creator and this instance see one array; neither holds a private copy.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Declared As Object(), so elements are used late-bound under Option Strict Off and need casts
    ''' under On.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getProtocolsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class has no setters, so this constructor is the only place the three values
        ' can be supplied.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' If slot 0 is a Char(), it is a value-type array and the cast throws
            ' InvalidCastException.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getProvincesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Friend keeps construction inside this assembly; other assemblies see only the read-only
    ''' members.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' Precedence: exception set with cancelled True gives TargetInvocationException, while
            ' exception Nothing with cancelled True gives InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getRateCentersCANCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply storage paired with the base class's outcome state, so all four values travel together
    ''' in one object.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Trace: results = {Nothing}. The checks pass, CType(Nothing, Object()) is Nothing,
            ' and Result returns Nothing.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getRateCentersUSACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' After this, results is Nothing only if the creator passed Nothing.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The same members as the CAN class above, yet the two are separate types and not convertible.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getRatesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The exception type is not inspected; any Exception subclass is stored and later wrapped
        ' the same way.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' A slot 0 holding an Object() of length 1000 is returned as is; no size limit or copy
            ' applies.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getRecordingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The constructor only stores values and raises no event.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' The check comes before the array access, so a failed call reports its recorded error
            ' rather than a problem with the reply's shape.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getRegistrationStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The same single-slot layout as the other args classes; nothing specific to this operation is
    ''' stored.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' results = {New Object(){"a"}}: Result.Length is 1 and Result(0) is "a", both read
            ' from the same stored array.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getResellerBalanceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is never cloned, so reusing it for another reply would also change this
        ' instance's Result.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' A recorded failure stops every read here, and the stored reply, if any, stays
            ' hidden.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getResellerCDRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Any Exception value is accepted, including one that was never thrown.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' As in getCDR's class, this is recomputed on every read.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getRingGroupsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Because the constructor is the only writer, instances built from the same array share reply
    ''' state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' If slot 0 later changes from an array to a String, the next Result read throws
            ' InvalidCastException.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getRoutesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' results(0) is typed Object here and only becomes an array through the cast in Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' Throws before any array access, so even results = Nothing yields the error or cancel
            ' exception first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getSIPURIsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' A reference assignment, so its cost does not depend on the reply's length.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The Object() return type is fixed, so readers of several values index into it.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getServersInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' exception Nothing with cancelled False marks success, and only then does Result reach
        ' the array.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Trace: {New Object(){"s1", "s2"}} gives Result(1) = "s2".
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getStatesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only values are stored here, so creating an instance cannot fail because of a malformed
    ''' reply.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' A cancel yields InvalidOperationException, which a Catch for
            ' TargetInvocationException alone would miss.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getSubAccountsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading Result before checking Error turns a failure into an exception; handlers that prefer
    ''' plain branching test Error first.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' With results = {New Object(){"a"}} but Error set, this line is never reached and the
            ' reply is not returned.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getTimeConditionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled reads back the cancelled argument; this class never sets it itself.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' An Object() holding other Object() arrays comes back as is, so nested replies stay
            ' nested.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getTimezonesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' With results Nothing the instance still serves Error, Cancelled and UserState; only
        ' Result fails.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' This base method looks only at Error and Cancelled, so whether Result throws depends
            ' only on what the constructor received.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getVoicemailSetupsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The instance takes no private copies; all four values remain shared with the creator.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' With results = {New Object(){1}}, setting Result(0) = 2 changes the stored array, so
            ' the next read shows 2.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getVoicemailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the reply, so {New Object(){"m1", "m2"}} yields two elements.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Differs from getVoicemailSetups' Result only by class; each returns slot 0 of its own array.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class orderDIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' cancelled and exception are independent, and the class enforces no combination of them.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Worked case: results = {New Object(){"ok"}} returns that array, and Result(0) is
            ' "ok".
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class orderDIDInternationalGeographicCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same constructor signature as the getDIDsInternationalGeographic args class, yet the types
    ''' are related only through their base.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' A failure in the call shows up here, not at construction.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class orderDIDInternationalNationalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is stored without being looked at, so an odd reply is found only when Result
        ' is read.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' If slot 0 is an Object() of length 0, a loop over Result simply does not run.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class orderDIDInternationalTollFreeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slots past 0 are kept, but no member reads them.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' On failure this throws rather than returning Nothing, so Nothing from Result means slot 0
    ''' itself was Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class orderDIDVirtualCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor accepts Nothing for exception and userState, and both then read
        ' back as Nothing.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Trace: results = {New Object(){"a", Nothing}}; Result.Length is 2 and Result(1) is
            ' Nothing.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class orderTollFreeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' There are no constructor overloads, so every instance is built with all four values.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' A reader can test Cancelled before reading Result to avoid the
            ' InvalidOperationException raised here.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class orderVanityCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Nothing here synchronizes access to the stored array's elements across threads.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' A String() in slot 0 comes back as Object(); reading its elements works, but writing
            ' a non-String element throws ArrayTypeMismatchException.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class searchDIDsCANCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result returns slot 0 without filtering or sorting it.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Both an empty array and Nothing in slot 0 pass through unchanged; the property does not turn
    ''' one into the other.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class searchDIDsUSACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base stores userState for UserState; this class never reads it.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' When Error is set, the stack trace of the thrown wrapper starts here, while the
            ' original trace stays in InnerException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class searchTollFreeCanUSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Takes the same four parameters, in the same order, as every other args class in this file.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Trace: results = {New Object(){"n1"}, New Object(){"n2"}} returns {"n1"} only.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class searchTollFreeUSACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The only write to the field.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Mirrors searchTollFreeCanUS's Result, yet the two classes are not interchangeable despite
    ''' identical members.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class searchVanityCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' An array of reply slots, of which only slot 0 is exposed.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 comes back as Nothing, which differs from an empty array: Length
            ' throws on Nothing but is 0 on an empty array.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Carries the outcome of an asynchronous setCallback call to a
''' setCallbackCompletedEventHandler subscriber. The error, the cancel flag and the caller token
''' come from the base class. The reply is reachable only through Result, which throws when the
''' call failed or was cancelled. DesignerCategory("code") makes Visual Studio open the file in
''' the code editor rather than a component designer. DebuggerStepThrough makes the debugger
''' step over these members instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setCallbackCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply slots in the order the constructor received them. Only slot 0 is ever read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can build one. The array is stored by reference,
    ''' not copied, so later changes to it by the creator show through Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor records the exception, the cancel flag and the caller token.
        ' These become Error, Cancelled and UserState, and RaiseExceptionIfNecessary tests
        ' them.
        MyBase.New(exception, cancelled, userState)
        ' After this line the instance is complete; no later call fills or replaces the reply.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Takes no arguments and has no setter, so the reply can change only through the shared
    ''' array's elements.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            ' This check must stay ahead of the index. On a failed call it throws
            ' TargetInvocationException with Error as the inner exception, and on a cancelled
            ' call it throws InvalidOperationException. The caller then sees the real cause
            ' instead of an index or cast error on a reply array that may hold nothing useful.
            ' The check runs on every read, so reading Result twice from a failed call throws
            ' twice.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must be Nothing or an Object array. Nothing comes back as Nothing, and
            ' any other type raises InvalidCastException. A Nothing results array raises
            ' NullReferenceException, and an empty one raises IndexOutOfRangeException. Slots
            ' after 0 are ignored. The stored array itself is returned, so changing its
            ' elements changes what later reads see.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of an asynchronous setCallerIDFiltering call. The contract is the same as
''' setCallbackCompletedEventArgs: read Error and Cancelled first, then Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setCallerIDFilteringCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply slots, read only by Result and only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The results array is kept as passed; passing Nothing is accepted here and only fails
    ''' later, when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Records the failure, cancel flag and token in the base class before the reply is stored.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the inner array directly, so repeated reads give the same object.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            ' Error before Cancelled: with both set, the reader gets TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Hands back slot 0 uncast beyond Object(). Each element must be cast by the
            ' caller, and an element of the wrong type fails there, not here.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of an asynchronous setClient call. Passed to setClientCompletedEventHandler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setClientCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds every slot of the reply, though Result exposes only the first.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend keeps construction inside this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' Throws TargetInvocationException wrapping Error on failure, and
            ' InvalidOperationException on cancel.
            Me.RaiseExceptionIfNecessary
            ' Reached only when there is no error and no cancellation, since the line above
            ' throws for both.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of an asynchronous setDIDInfo call. Result throws TargetInvocationException if the
''' call failed and InvalidOperationException if it was cancelled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setDIDInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is the reply, so for {New Object(){"a"}} Result returns {"a"}.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores a shared reference to the caller's array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Recomputed on every read; nothing is cached.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty reply array fails here with IndexOutOfRangeException, after the error
            ' and cancel checks have passed.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of an asynchronous setDIDPOP call, with the same single-slot Result as the other
''' args classes in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setDIDPOPCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply slots in the order the creator supplied them.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor validates none of its arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Trace: results = {New Object(){5, "x"}} returns a two-element array whose first
            ' element is the boxed Integer 5.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of an asynchronous setDIDRouting call. UserState, inherited from the base class,
''' returns the token the caller supplied, which lets one handler tell concurrent calls apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setDIDRoutingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only index 0 of this array is visible outside the class.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' When both an error and a cancel are recorded, the error wins and
            ' TargetInvocationException is thrown.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of an asynchronous setDIDVoicemail call. Result is only safe to read after Error is
''' Nothing and Cancelled is False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setDIDVoicemailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private storage whose only reader is Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' Reading Cancelled or Error never throws; only this call turns them into exceptions.
            Me.RaiseExceptionIfNecessary
            ' A slot 0 of New Object(){} gives an empty Result, not Nothing.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of an asynchronous setDISA call. Reading Result on a failure rethrows the failure
''' wrapped, so the original exception is in InnerException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setDISACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Kept by reference for the life of the instance.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' The original exception stays reachable through Error even after this throws.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of an asynchronous setForwarding call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setForwardingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 must hold Nothing or a reference-type array for Result to succeed.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' No cached value; the cast runs again on every read.
    ''' </summary>
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' A reply whose slot 0 is not an Object array raises InvalidCastException here,
            ' inside the property getter.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of an asynchronous setIVR call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setIVRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply as given by the constructor.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' A failed call is reported here before results is read.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of an asynchronous setPhonebook call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setPhonebookCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is the reply, and later slots are ignored.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' A cancel with no error throws InvalidOperationException here.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of an asynchronous setRingGroup call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setRingGroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The array reference is assigned once, in the constructor.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' Trace: results = {New Object(){"g"}} gives Result(0) = "g".
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of an asynchronous setSIPURI call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setSIPURICompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 of this array reaches callers.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' Error is tested first, then Cancelled, before the reply is read.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of an asynchronous setSubAccount call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setSubAccountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array is shared with its creator, not copied.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 comes back as Nothing without an exception.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of an asynchronous setTimeConditions call; the name is plural, unlike the singular
''' delTimeCondition handler above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setTimeConditionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply slots; Result reads index 0 alone.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' A failure stored in Error is rethrown wrapped on every read.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of an asynchronous setVoicemail call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setVoicemailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Set once by the constructor and never replaced.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            Me.RaiseExceptionIfNecessary
            ' The same array is returned on each successful read.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of an asynchronous signupClient call. As with every args class here, Result gives
''' only slot 0 of the reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class signupClientCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array, stored exactly as the constructor received it.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' On a cancelled call with no error, this throws InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of an asynchronous unconnectDID call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class unconnectDIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only index 0 is read, so longer reply arrays lose their extra slots.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object()
        Get
            ' A recorded error or cancel stops the read here, before slot 0 is examined.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing without error when slot 0 is Nothing, so callers must allow for
            ' a missing array as well as an empty one.
            Return CType(Me.results(0),Object())
        End Get
    End Property
End Class
