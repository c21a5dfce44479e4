' Calls remote SOAP RPC operations in the "urn:RalreVikService" namespace, each taking one typed
' input object and returning the reply's "return" element as an Object array. Each operation pairs
' a blocking function built on Invoke with two Async overloads built on InvokeAsync. The async
' path caches a completion callback in a per-operation field, returns at once, and later re-enters
' through a private handler that turns the framework's InvokeCompletedEventArgs into a typed
' event. Those cached delegates and the event subscriptions are instance state shared by every
' call made on the same client object.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class RalreVik_Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback for getRateCentersUSA: the framework calls it once the reply, an error
    ''' or a cancellation is known, and it repackages that outcome for subscribers of
    ''' getRateCentersUSACompleted.
    ''' </summary>
    Private Sub OngetRateCentersUSAOperationCompleted(ByVal arg As Object)
        ' getRateCentersUSACompletedEvent is the hidden backing field VB generates for the event;
        ' it is Nothing while nobody is subscribed, and in that case the outcome, including any
        ' error, is not reported anywhere.
        If (Not (Me.getRateCentersUSACompletedEvent) Is Nothing) Then
            ' The framework hands over its InvokeCompletedEventArgs typed as Object, so it is cast
            ' back before its fields are read; any other argument type would throw
            ' InvalidCastException here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers run on whatever context the framework used to post the callback, which for
            ' InvokeAsync is the synchronization context captured when the call started, such as
            ' the UI thread of a forms application.
            RaiseEvent getRateCentersUSACompleted(Me, New getRateCentersUSACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getRates(ByVal params As getRatesInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Invoke finds the client method by the name given, serializes params as the single RPC
        ' argument under the namespaces in SoapRpcMethodAttribute, posts the request to Url and
        ' blocks until the reply is parsed; a SOAP fault surfaces as a SoapException and a
        ' transport failure as a WebException.
        Dim results() As Object = Me.Invoke("getRates", New Object() {params})
        ' Invoke returns one slot per returned value, so element 0 holds the "return" element; a
        ' reply whose return array has 3 items gives the caller an Object() of length 3. A Nothing
        ' value passes through as Nothing, while a non-array value throws InvalidCastException.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getRatesAsync(ByVal params As getRatesInput)
        ' Forwards a Nothing user state, so a completion handler sees Nothing in UserState and
        ' cannot tell overlapping getRates calls apart by it.
        Me.getRatesAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getRatesAsync(ByVal params As getRatesInput, ByVal userState As Object)
        ' The callback delegate is created on the first async call and reused afterwards, so every
        ' async getRates call on this instance reports through the same handler.
        If (Me.getRatesOperationCompleted Is Nothing) Then
            ' AddressOf binds the handler to this instance, so completion is raised on the same
            ' client object that started the call.
            Me.getRatesOperationCompleted = AddressOf Me.OngetRatesOperationCompleted
        End If
        ' InvokeAsync returns at once; the request runs in the background and the framework later
        ' posts getRatesOperationCompleted with the outcome. A non-Nothing userState must differ
        ' from those of calls still pending on this client, because the framework tracks pending
        ' calls by it and rejects a duplicate.
        Me.InvokeAsync("getRates", New Object() {params}, Me.getRatesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Delivers the getRates outcome to getRatesCompleted subscribers; with no subscribers it does
    ''' nothing.
    ''' </summary>
    Private Sub OngetRatesOperationCompleted(ByVal arg As Object)
        If (Not (Me.getRatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are copied over as they are, so a handler should check both
            ' before trusting Results, which holds the raw response array rather than element 0.
            RaiseEvent getRatesCompleted(Me, New getRatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getRecordings(ByVal params As getRecordingsInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Same blocking round trip as getRates; the string "getRecordings" names both the remote
        ' operation and the local method whose attributes Invoke reads, so renaming one without
        ' the other breaks the call.
        Dim results() As Object = Me.Invoke("getRecordings", New Object() {params})
        ' The first response slot is the decoded return value, handed back as an Object array of
        ' whatever length the server sent, including zero.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getRecordingsAsync(ByVal params As getRecordingsInput)
        ' Convenience overload that passes Nothing as the user state.
        Me.getRecordingsAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getRecordingsAsync(ByVal params As getRecordingsInput, ByVal userState As Object)
        ' Lazily caches the getRecordings callback so repeated async calls do not allocate a new
        ' delegate each time.
        If (Me.getRecordingsOperationCompleted Is Nothing) Then
            Me.getRecordingsOperationCompleted = AddressOf Me.OngetRecordingsOperationCompleted
        End If
        ' The user state travels unchanged to the completion handler, letting one subscriber match
        ' overlapping getRecordings replies to the requests that caused them.
        Me.InvokeAsync("getRecordings", New Object() {params}, Me.getRecordingsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetRecordingsOperationCompleted(ByVal arg As Object)
        If (Not (Me.getRecordingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when getRecordingsCompleted has at least one subscriber.
            RaiseEvent getRecordingsCompleted(Me, New getRecordingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getRegistrationStatus(ByVal params As getRegistrationStatusInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking call for getRegistrationStatus; the calling thread waits for the whole HTTP
        ' exchange, bounded by the Timeout inherited from the protocol base class.
        Dim results() As Object = Me.Invoke("getRegistrationStatus", New Object() {params})
        ' Returns the "return" element as an Object array; the caller must inspect its items,
        ' since nothing here types them further.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getRegistrationStatusAsync(ByVal params As getRegistrationStatusInput)
        ' Shorthand for the two-argument overload with no user state.
        Me.getRegistrationStatusAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getRegistrationStatusAsync(ByVal params As getRegistrationStatusInput, ByVal userState As Object)
        ' Checks the cached field first, so the handler is wired up only on the first async
        ' getRegistrationStatus call.
        If (Me.getRegistrationStatusOperationCompleted Is Nothing) Then
            Me.getRegistrationStatusOperationCompleted = AddressOf Me.OngetRegistrationStatusOperationCompleted
        End If
        ' Starts the call without blocking; completion comes back through
        ' OngetRegistrationStatusOperationCompleted.
        Me.InvokeAsync("getRegistrationStatus", New Object() {params}, Me.getRegistrationStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OngetRegistrationStatusOperationCompleted(ByVal arg As Object)
        ' Skips the event when getRegistrationStatusCompleted has no subscribers.
        If (Not (Me.getRegistrationStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Packs Results, Error, Cancelled and UserState into the typed args so subscribers
            ' receive the whole outcome in one object.
            RaiseEvent getRegistrationStatusCompleted(Me, New getRegistrationStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getResellerBalance(ByVal params As getResellerBalanceInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Synchronous getResellerBalance request; params is wrapped in a one-element array because
        ' the RPC operation takes exactly one argument.
        Dim results() As Object = Me.Invoke("getResellerBalance", New Object() {params})
        ' Element 0 is the decoded reply; an empty or Nothing reply is returned to the caller as
        ' it came.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getResellerBalanceAsync(ByVal params As getResellerBalanceInput)
        ' Delegates with Nothing as user state.
        Me.getResellerBalanceAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getResellerBalanceAsync(ByVal params As getResellerBalanceInput, ByVal userState As Object)
        ' Per-operation callback field; each operation keeps its own, so completions never cross
        ' between operations.
        If (Me.getResellerBalanceOperationCompleted Is Nothing) Then
            Me.getResellerBalanceOperationCompleted = AddressOf Me.OngetResellerBalanceOperationCompleted
        End If
        ' Sends the getResellerBalance request in the background and returns immediately.
        Me.InvokeAsync("getResellerBalance", New Object() {params}, Me.getResellerBalanceOperationCompleted, userState)
    End Sub
    
    Private Sub OngetResellerBalanceOperationCompleted(ByVal arg As Object)
        If (Not (Me.getResellerBalanceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Reports the balance call's outcome through getResellerBalanceCompleted with the
            ' original user state attached.
            RaiseEvent getResellerBalanceCompleted(Me, New getResellerBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getResellerCDR(ByVal params As getResellerCDRInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking getResellerCDR call; faults and network failures are thrown to the caller
        ' instead of being returned.
        Dim results() As Object = Me.Invoke("getResellerCDR", New Object() {params})
        ' The reply is cast to Object(), so its items keep whatever runtime types the SOAP
        ' deserializer produced.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getResellerCDRAsync(ByVal params As getResellerCDRInput)
        ' Forwards with Nothing as user state.
        Me.getResellerCDRAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getResellerCDRAsync(ByVal params As getResellerCDRInput, ByVal userState As Object)
        ' Creates the getResellerCDR callback only once per client instance.
        If (Me.getResellerCDROperationCompleted Is Nothing) Then
            Me.getResellerCDROperationCompleted = AddressOf Me.OngetResellerCDROperationCompleted
        End If
        ' Queues the getResellerCDR request; the framework later invokes the cached callback with
        ' the outcome.
        Me.InvokeAsync("getResellerCDR", New Object() {params}, Me.getResellerCDROperationCompleted, userState)
    End Sub
    
    Private Sub OngetResellerCDROperationCompleted(ByVal arg As Object)
        If (Not (Me.getResellerCDRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises getResellerCDRCompleted with the framework's outcome repackaged in typed
            ' event args.
            RaiseEvent getResellerCDRCompleted(Me, New getResellerCDRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getRingGroups(ByVal params As getRingGroupsInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Synchronous getRingGroups call, taking the same Invoke path as the other operations in
        ' this class.
        Dim results() As Object = Me.Invoke("getRingGroups", New Object() {params})
        ' Returns the first response slot as an Object array.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getRingGroupsAsync(ByVal params As getRingGroupsInput)
        ' Forwards with no user state.
        Me.getRingGroupsAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getRingGroupsAsync(ByVal params As getRingGroupsInput, ByVal userState As Object)
        ' Lazily stores the handler delegate for async getRingGroups calls.
        If (Me.getRingGroupsOperationCompleted Is Nothing) Then
            Me.getRingGroupsOperationCompleted = AddressOf Me.OngetRingGroupsOperationCompleted
        End If
        ' Starts the request asynchronously; the user state lets handlers match overlapping
        ' replies to their requests.
        Me.InvokeAsync("getRingGroups", New Object() {params}, Me.getRingGroupsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetRingGroupsOperationCompleted(ByVal arg As Object)
        If (Not (Me.getRingGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the getRingGroups outcome, including Error and Cancelled.
            RaiseEvent getRingGroupsCompleted(Me, New getRingGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getRoutes(ByVal params As getRoutesInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking getRoutes request serialized as one RPC argument under the urn:RalreVikService
        ' namespace.
        Dim results() As Object = Me.Invoke("getRoutes", New Object() {params})
        ' Element 0 of Invoke's array is the decoded return value.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getRoutesAsync(ByVal params As getRoutesInput)
        ' Overload without user state.
        Me.getRoutesAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getRoutesAsync(ByVal params As getRoutesInput, ByVal userState As Object)
        ' Handler delegate for getRoutes is created on first use and then reused.
        If (Me.getRoutesOperationCompleted Is Nothing) Then
            Me.getRoutesOperationCompleted = AddressOf Me.OngetRoutesOperationCompleted
        End If
        ' Sends getRoutes in the background; control returns to the caller before any reply
        ' arrives.
        Me.InvokeAsync("getRoutes", New Object() {params}, Me.getRoutesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetRoutesOperationCompleted(ByVal arg As Object)
        If (Not (Me.getRoutesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the context captured when the async call began.
            RaiseEvent getRoutesCompleted(Me, New getRoutesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getServersInfo(ByVal params As getServersInfoInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Synchronous getServersInfo round trip; the thread blocks until the reply is parsed or an
        ' exception is thrown.
        Dim results() As Object = Me.Invoke("getServersInfo", New Object() {params})
        ' Returns the decoded reply as an Object array.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getServersInfoAsync(ByVal params As getServersInfoInput)
        ' Passes Nothing as user state.
        Me.getServersInfoAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getServersInfoAsync(ByVal params As getServersInfoInput, ByVal userState As Object)
        ' Caches the completion delegate for getServersInfo on the first async call.
        If (Me.getServersInfoOperationCompleted Is Nothing) Then
            Me.getServersInfoOperationCompleted = AddressOf Me.OngetServersInfoOperationCompleted
        End If
        ' Begins getServersInfo asynchronously; its outcome arrives later through the cached
        ' handler.
        Me.InvokeAsync("getServersInfo", New Object() {params}, Me.getServersInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OngetServersInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.getServersInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Publishes the getServersInfo outcome to subscribers of getServersInfoCompleted.
            RaiseEvent getServersInfoCompleted(Me, New getServersInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getSIPURIs(ByVal params As getSIPURIsInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking getSIPURIs call through Invoke.
        Dim results() As Object = Me.Invoke("getSIPURIs", New Object() {params})
        ' Element 0 holds the "return" element, cast to Object().
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getSIPURIsAsync(ByVal params As getSIPURIsInput)
        ' No-state overload.
        Me.getSIPURIsAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getSIPURIsAsync(ByVal params As getSIPURIsInput, ByVal userState As Object)
        ' Wires the getSIPURIs completion handler only once per instance.
        If (Me.getSIPURIsOperationCompleted Is Nothing) Then
            Me.getSIPURIsOperationCompleted = AddressOf Me.OngetSIPURIsOperationCompleted
        End If
        ' Starts the request; a duplicate non-Nothing userState among calls still pending on this
        ' client is rejected by the framework.
        Me.InvokeAsync("getSIPURIs", New Object() {params}, Me.getSIPURIsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSIPURIsOperationCompleted(ByVal arg As Object)
        If (Not (Me.getSIPURIsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the outcome to getSIPURIsCompleted subscribers.
            RaiseEvent getSIPURIsCompleted(Me, New getSIPURIsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getStates(ByVal params As getStatesInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Synchronous getStates request.
        Dim results() As Object = Me.Invoke("getStates", New Object() {params})
        ' Returns the first slot of the response as an Object array.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getStatesAsync(ByVal params As getStatesInput)
        ' Forwards with Nothing.
        Me.getStatesAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getStatesAsync(ByVal params As getStatesInput, ByVal userState As Object)
        ' Lazily creates the getStates callback delegate.
        If (Me.getStatesOperationCompleted Is Nothing) Then
            Me.getStatesOperationCompleted = AddressOf Me.OngetStatesOperationCompleted
        End If
        ' Runs getStates in the background.
        Me.InvokeAsync("getStates", New Object() {params}, Me.getStatesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetStatesOperationCompleted(ByVal arg As Object)
        If (Not (Me.getStatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises getStatesCompleted with results, error, cancellation flag and user state.
            RaiseEvent getStatesCompleted(Me, New getStatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getSubAccounts(ByVal params As getSubAccountsInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking getSubAccounts call.
        Dim results() As Object = Me.Invoke("getSubAccounts", New Object() {params})
        ' The decoded reply is returned without further typing of its items.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getSubAccountsAsync(ByVal params As getSubAccountsInput)
        ' Overload without user state.
        Me.getSubAccountsAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getSubAccountsAsync(ByVal params As getSubAccountsInput, ByVal userState As Object)
        ' Caches the getSubAccounts completion delegate on first use.
        If (Me.getSubAccountsOperationCompleted Is Nothing) Then
            Me.getSubAccountsOperationCompleted = AddressOf Me.OngetSubAccountsOperationCompleted
        End If
        ' Starts getSubAccounts asynchronously and returns immediately.
        Me.InvokeAsync("getSubAccounts", New Object() {params}, Me.getSubAccountsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSubAccountsOperationCompleted(ByVal arg As Object)
        If (Not (Me.getSubAccountsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Notifies getSubAccountsCompleted subscribers of the outcome.
            RaiseEvent getSubAccountsCompleted(Me, New getSubAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getTimeConditions(ByVal params As getTimeConditionsInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Synchronous getTimeConditions request.
        Dim results() As Object = Me.Invoke("getTimeConditions", New Object() {params})
        ' Returns element 0 of the response as an Object array.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTimeConditionsAsync(ByVal params As getTimeConditionsInput)
        ' Passes Nothing as the user state.
        Me.getTimeConditionsAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTimeConditionsAsync(ByVal params As getTimeConditionsInput, ByVal userState As Object)
        ' Creates the getTimeConditions handler delegate only on the first async call.
        If (Me.getTimeConditionsOperationCompleted Is Nothing) Then
            Me.getTimeConditionsOperationCompleted = AddressOf Me.OngetTimeConditionsOperationCompleted
        End If
        ' Queues getTimeConditions; its completion is posted to the cached delegate.
        Me.InvokeAsync("getTimeConditions", New Object() {params}, Me.getTimeConditionsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetTimeConditionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.getTimeConditionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises getTimeConditionsCompleted carrying the full outcome.
            RaiseEvent getTimeConditionsCompleted(Me, New getTimeConditionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getTimezones(ByVal params As getTimezonesInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking getTimezones request.
        Dim results() As Object = Me.Invoke("getTimezones", New Object() {params})
        ' Returns the decoded reply array.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTimezonesAsync(ByVal params As getTimezonesInput)
        ' No-state forwarding overload.
        Me.getTimezonesAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTimezonesAsync(ByVal params As getTimezonesInput, ByVal userState As Object)
        ' Lazily stores the getTimezones callback.
        If (Me.getTimezonesOperationCompleted Is Nothing) Then
            Me.getTimezonesOperationCompleted = AddressOf Me.OngetTimezonesOperationCompleted
        End If
        ' Starts getTimezones without blocking the caller.
        Me.InvokeAsync("getTimezones", New Object() {params}, Me.getTimezonesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetTimezonesOperationCompleted(ByVal arg As Object)
        If (Not (Me.getTimezonesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the getTimezones outcome to its subscribers.
            RaiseEvent getTimezonesCompleted(Me, New getTimezonesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getVoicemails(ByVal params As getVoicemailsInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Synchronous getVoicemails call.
        Dim results() As Object = Me.Invoke("getVoicemails", New Object() {params})
        ' Element 0 of the response is returned as Object().
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getVoicemailsAsync(ByVal params As getVoicemailsInput)
        ' Forwards with Nothing as user state.
        Me.getVoicemailsAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getVoicemailsAsync(ByVal params As getVoicemailsInput, ByVal userState As Object)
        ' Caches the getVoicemails handler delegate on first use.
        If (Me.getVoicemailsOperationCompleted Is Nothing) Then
            Me.getVoicemailsOperationCompleted = AddressOf Me.OngetVoicemailsOperationCompleted
        End If
        ' Runs getVoicemails in the background.
        Me.InvokeAsync("getVoicemails", New Object() {params}, Me.getVoicemailsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetVoicemailsOperationCompleted(ByVal arg As Object)
        If (Not (Me.getVoicemailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises getVoicemailsCompleted with the outcome.
            RaiseEvent getVoicemailsCompleted(Me, New getVoicemailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getVoicemailSetups(ByVal params As getVoicemailSetupsInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking getVoicemailSetups request.
        Dim results() As Object = Me.Invoke("getVoicemailSetups", New Object() {params})
        ' Returns the decoded reply as an Object array.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getVoicemailSetupsAsync(ByVal params As getVoicemailSetupsInput)
        ' Overload without user state.
        Me.getVoicemailSetupsAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getVoicemailSetupsAsync(ByVal params As getVoicemailSetupsInput, ByVal userState As Object)
        ' Lazily creates the getVoicemailSetups completion delegate.
        If (Me.getVoicemailSetupsOperationCompleted Is Nothing) Then
            Me.getVoicemailSetupsOperationCompleted = AddressOf Me.OngetVoicemailSetupsOperationCompleted
        End If
        ' Starts getVoicemailSetups asynchronously.
        Me.InvokeAsync("getVoicemailSetups", New Object() {params}, Me.getVoicemailSetupsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetVoicemailSetupsOperationCompleted(ByVal arg As Object)
        If (Not (Me.getVoicemailSetupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Publishes the getVoicemailSetups outcome to subscribers.
            RaiseEvent getVoicemailSetupsCompleted(Me, New getVoicemailSetupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function orderDID(ByVal params As orderDIDInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Synchronous orderDID call; as with the other operations, an exception thrown during the
        ' exchange reaches the caller, so the caller cannot tell from this method alone whether
        ' the server acted on the request.
        Dim results() As Object = Me.Invoke("orderDID", New Object() {params})
        ' Returns the "return" element of the order reply as an Object array.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub orderDIDAsync(ByVal params As orderDIDInput)
        ' Forwards with no user state.
        Me.orderDIDAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub orderDIDAsync(ByVal params As orderDIDInput, ByVal userState As Object)
        ' Caches the orderDID callback so repeated orders share one delegate.
        If (Me.orderDIDOperationCompleted Is Nothing) Then
            Me.orderDIDOperationCompleted = AddressOf Me.OnorderDIDOperationCompleted
        End If
        ' Sends orderDID in the background; the outcome, including any fault, arrives only through
        ' orderDIDCompleted.
        Me.InvokeAsync("orderDID", New Object() {params}, Me.orderDIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for orderDID, skipped entirely when nobody subscribes.
    ''' </summary>
    Private Sub OnorderDIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.orderDIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Packs the order outcome into typed event args for subscribers.
            RaiseEvent orderDIDCompleted(Me, New orderDIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function orderDIDInternationalGeographic(ByVal params As orderDIDInternationalGeographicInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking orderDIDInternationalGeographic call, taking the same Invoke path as orderDID
        ' but with its own operation name and input type.
        Dim results() As Object = Me.Invoke("orderDIDInternationalGeographic", New Object() {params})
        ' Returns element 0 of the reply as an Object array.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub orderDIDInternationalGeographicAsync(ByVal params As orderDIDInternationalGeographicInput)
        ' Forwards with Nothing as user state.
        Me.orderDIDInternationalGeographicAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub orderDIDInternationalGeographicAsync(ByVal params As orderDIDInternationalGeographicInput, ByVal userState As Object)
        ' Lazily binds OnorderDIDInternationalGeographicOperationCompleted as this operation's
        ' callback on the first async call.
        If (Me.orderDIDInternationalGeographicOperationCompleted Is Nothing) Then
            Me.orderDIDInternationalGeographicOperationCompleted = AddressOf Me.OnorderDIDInternationalGeographicOperationCompleted
        End If
        ' Starts the request asynchronously; the framework later invokes the cached callback with
        ' the outcome and the given user state.
        Me.InvokeAsync("orderDIDInternationalGeographic", New Object() {params}, Me.orderDIDInternationalGeographicOperationCompleted, userState)
    End Sub
    
End Class
