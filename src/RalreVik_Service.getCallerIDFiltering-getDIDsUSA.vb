' Wraps an RPC-encoded SOAP service in the urn:RalreVikService namespace, giving each operation a
' blocking call and an event-based asynchronous call. The blocking form passes one params object
' to the inherited Invoke and returns the first result slot as an Object array. The asynchronous
' form creates a callback delegate on first use and keeps it in a per-operation field, then starts
' InvokeAsync. When the request finishes, that callback copies the base class's completion data
' into an operation-specific event args object and raises the matching Completed event. Handlers
' must be attached before the reply arrives, because a completion with no subscribers is dropped.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class RalreVik_Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub getCallBillingAsync(ByVal params As getCallBillingInput, ByVal userState As Object)
        ' The delegate is built only on the first asynchronous getCallBilling call on this
        ' instance and reused afterwards, so all such requests finish through one callback.
        If (Me.getCallBillingOperationCompleted Is Nothing) Then
            ' AddressOf binds the callback to this instance; if the field is cleared, the next
            ' call simply rebuilds it.
            Me.getCallBillingOperationCompleted = AddressOf Me.OngetCallBillingOperationCompleted
        End If
        ' The string must match the remote SOAP method name, and params travels as the only
        ' argument. userState comes back unchanged in the completion args, and it is the handle
        ' CancelAsync needs to cancel this particular request.
        Me.InvokeAsync("getCallBilling", New Object() {params}, Me.getCallBillingOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by the base class when a getCallBilling request ends, whether it succeeded, failed or
    ''' was cancelled.
    ''' </summary>
    Private Sub OngetCallBillingOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing while no handler is attached. In that case
        ' the reply, including any error, is discarded without reaching the caller.
        If (Not (Me.getCallBillingCompletedEvent) Is Nothing) Then
            ' InvokeAsync always hands this callback an InvokeCompletedEventArgs, so the cast
            ' holds on this path.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A transport or SOAP fault arrives in Error rather than being thrown, so handlers
            ' should check Error and Cancelled before reading the results.
            RaiseEvent getCallBillingCompleted(Me, New getCallBillingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getCallerIDFiltering(ByVal params As getCallerIDFilteringInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocks until the reply is parsed, and a SOAP fault surfaces from Invoke as a
        ' SoapException. The results array follows the response parts, so the declared return
        ' value is at index 0.
        Dim results() As Object = Me.Invoke("getCallerIDFiltering", New Object() {params})
        ' CType passes a Nothing slot through as Nothing, and a non-array slot raises
        ' InvalidCastException. For example, a reply carrying three entries gives results of
        ' length one, whose slot 0 is a three-element Object array.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCallerIDFilteringAsync(ByVal params As getCallerIDFilteringInput)
        ' Passing Nothing as userState means overlapping calls to this overload can't be told
        ' apart in their Completed handlers.
        Me.getCallerIDFilteringAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCallerIDFilteringAsync(ByVal params As getCallerIDFilteringInput, ByVal userState As Object)
        ' A Nothing field means no asynchronous getCallerIDFiltering call has been made on this
        ' instance yet.
        If (Me.getCallerIDFilteringOperationCompleted Is Nothing) Then
            Me.getCallerIDFilteringOperationCompleted = AddressOf Me.OngetCallerIDFilteringOperationCompleted
        End If
        ' Returns as soon as the request is queued; the outcome arrives only through
        ' getCallerIDFilteringCompleted.
        Me.InvokeAsync("getCallerIDFiltering", New Object() {params}, Me.getCallerIDFilteringOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCallerIDFilteringOperationCompleted(ByVal arg As Object)
        ' Subscribers attached after the reply has arrived miss this completion.
        If (Not (Me.getCallerIDFilteringCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results keeps the whole reply array; unwrapping slot 0 is left to the event args
            ' type.
            RaiseEvent getCallerIDFilteringCompleted(Me, New getCallerIDFilteringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getCallTypes(ByVal params As getCallTypesInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Unlike the asynchronous path, any failure here reaches the caller as an exception.
        Dim results() As Object = Me.Invoke("getCallTypes", New Object() {params})
        ' The caller receives an untyped Object array, so it must cast each element to the type it
        ' expects.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCallTypesAsync(ByVal params As getCallTypesInput)
        ' Shorthand for the two-argument overload with no state to correlate the completion.
        Me.getCallTypesAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCallTypesAsync(ByVal params As getCallTypesInput, ByVal userState As Object)
        ' The delegate field is shared by every asynchronous getCallTypes call on this instance,
        ' so it is set once and then left alone.
        If (Me.getCallTypesOperationCompleted Is Nothing) Then
            Me.getCallTypesOperationCompleted = AddressOf Me.OngetCallTypesOperationCompleted
        End If
        ' The callback is passed in on each call, which is why the field must be filled before
        ' this line runs.
        Me.InvokeAsync("getCallTypes", New Object() {params}, Me.getCallTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCallTypesOperationCompleted(ByVal arg As Object)
        ' Skipping the raise when nobody listens also skips building the event args object.
        If (Not (Me.getCallTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true when the request was stopped through CancelAsync with its
            ' userState; Results should then be ignored.
            RaiseEvent getCallTypesCompleted(Me, New getCallTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getCarriers(ByVal params As getCarriersInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The request is serialized in RPC/encoded form because of the SoapRpcMethod attribute,
        ' and the return element is named return.
        Dim results() As Object = Me.Invoke("getCarriers", New Object() {params})
        ' Slot 0 is the only slot read, since the operation declares a single return part.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCarriersAsync(ByVal params As getCarriersInput)
        ' Forwards to the overload below with a null state object.
        Me.getCarriersAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCarriersAsync(ByVal params As getCarriersInput, ByVal userState As Object)
        ' If two threads reach this check together, both may assign the field, but they assign
        ' equivalent delegates, so the outcome is the same.
        If (Me.getCarriersOperationCompleted Is Nothing) Then
            Me.getCarriersOperationCompleted = AddressOf Me.OngetCarriersOperationCompleted
        End If
        ' The operation name here and the one in getCarriers must stay identical, or the two paths
        ' would call different remote methods.
        Me.InvokeAsync("getCarriers", New Object() {params}, Me.getCarriersOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCarriersOperationCompleted(ByVal arg As Object)
        ' Checked on each completion, so handlers may be added or removed between requests.
        If (Not (Me.getCarriersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender passed to handlers is this proxy instance.
            RaiseEvent getCarriersCompleted(Me, New getCarriersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getCDR(ByVal params As getCDRInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' A missing or invalid params object is sent as is; any rejection comes from the server as
        ' a fault.
        Dim results() As Object = Me.Invoke("getCDR", New Object() {params})
        ' Returns Nothing rather than an empty array when the reply's return element is null.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCDRAsync(ByVal params As getCDRInput)
        ' Calls made through this overload all report a Nothing UserState in their completion
        ' args.
        Me.getCDRAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCDRAsync(ByVal params As getCDRInput, ByVal userState As Object)
        ' Runs before every InvokeAsync, so the callback always exists by the time a request can
        ' finish.
        If (Me.getCDROperationCompleted Is Nothing) Then
            Me.getCDROperationCompleted = AddressOf Me.OngetCDROperationCompleted
        End If
        ' Several getCDR calls may be in flight at once; each completion raises getCDRCompleted
        ' separately.
        Me.InvokeAsync("getCDR", New Object() {params}, Me.getCDROperationCompleted, userState)
    End Sub
    
    Private Sub OngetCDROperationCompleted(ByVal arg As Object)
        ' A reply that ends in error with no handler attached leaves no trace.
        If (Not (Me.getCDRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Each completion builds a fresh args object, so handlers never share results between
            ' calls.
            RaiseEvent getCDRCompleted(Me, New getCDRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getCharges(ByVal params As getChargesInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The same params instance can be reused across calls, since it is only read when
        ' serialized.
        Dim results() As Object = Me.Invoke("getCharges", New Object() {params})
        ' With a three-entry reply, results(0) holds three Object elements, and that array is
        ' returned as is.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getChargesAsync(ByVal params As getChargesInput)
        ' Completions from this overload can't be matched to their calls except by order of
        ' arrival, which is not guaranteed.
        Me.getChargesAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getChargesAsync(ByVal params As getChargesInput, ByVal userState As Object)
        ' Each operation keeps its own callback field, so getCharges completions never trigger
        ' handlers for other operations.
        If (Me.getChargesOperationCompleted Is Nothing) Then
            Me.getChargesOperationCompleted = AddressOf Me.OngetChargesOperationCompleted
        End If
        ' Exceptions raised while sending are reported through Error in the completion rather than
        ' thrown from this method.
        Me.InvokeAsync("getCharges", New Object() {params}, Me.getChargesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetChargesOperationCompleted(ByVal arg As Object)
        ' Testing the backing field reads the handler list without raising the event.
        If (Not (Me.getChargesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is Nothing on success and Cancelled is False unless CancelAsync matched this
            ' call's userState.
            RaiseEvent getChargesCompleted(Me, New getChargesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getClientPackages(ByVal params As getClientPackagesInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Runs on the calling thread and holds it for the whole round trip.
        Dim results() As Object = Me.Invoke("getClientPackages", New Object() {params})
        ' The element type of the returned array is decided by how the SOAP response is
        ' deserialized, not by this method.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getClientPackagesAsync(ByVal params As getClientPackagesInput)
        ' Equivalent to passing Nothing as userState.
        Me.getClientPackagesAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getClientPackagesAsync(ByVal params As getClientPackagesInput, ByVal userState As Object)
        ' The first asynchronous call on this instance pays the one-time cost of creating the
        ' delegate.
        If (Me.getClientPackagesOperationCompleted Is Nothing) Then
            Me.getClientPackagesOperationCompleted = AddressOf Me.OngetClientPackagesOperationCompleted
        End If
        ' Passing a distinct userState for each call lets a handler tell which getClientPackages
        ' request it is seeing.
        Me.InvokeAsync("getClientPackages", New Object() {params}, Me.getClientPackagesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetClientPackagesOperationCompleted(ByVal arg As Object)
        ' Without subscribers, the completed reply is simply dropped.
        If (Not (Me.getClientPackagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes UserState straight through so handlers can correlate the reply with their
            ' request.
            RaiseEvent getClientPackagesCompleted(Me, New getClientPackagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getClients(ByVal params As getClientsInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' A fault or transport error ends this call with an exception and no return value.
        Dim results() As Object = Me.Invoke("getClients", New Object() {params})
        ' An empty reply array yields a zero-length Object array, not Nothing.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getClientsAsync(ByVal params As getClientsInput)
        ' Forwards with Nothing as userState, which gives up per-call cancellation by state.
        Me.getClientsAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getClientsAsync(ByVal params As getClientsInput, ByVal userState As Object)
        ' The field stays set for the life of the proxy once assigned.
        If (Me.getClientsOperationCompleted Is Nothing) Then
            Me.getClientsOperationCompleted = AddressOf Me.OngetClientsOperationCompleted
        End If
        ' Returns immediately; the outcome is raised later through getClientsCompleted.
        Me.InvokeAsync("getClients", New Object() {params}, Me.getClientsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetClientsOperationCompleted(ByVal arg As Object)
        ' Subscribers that detach before completion are not called.
        If (Not (Me.getClientsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the raw response parts, one slot per declared output.
            RaiseEvent getClientsCompleted(Me, New getClientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getCountries(ByVal params As getCountriesInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The operation returns the untyped return element in slot 0.
        Dim results() As Object = Me.Invoke("getCountries", New Object() {params})
        ' Casting to Object() keeps the elements untyped, so callers inspect them at runtime.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCountriesAsync(ByVal params As getCountriesInput)
        ' Overlapping calls through this overload are indistinguishable by UserState.
        Me.getCountriesAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCountriesAsync(ByVal params As getCountriesInput, ByVal userState As Object)
        ' Assigned once per instance and never reset in this class.
        If (Me.getCountriesOperationCompleted Is Nothing) Then
            Me.getCountriesOperationCompleted = AddressOf Me.OngetCountriesOperationCompleted
        End If
        ' The callback passed here must be non-Nothing, which the check above guarantees.
        Me.InvokeAsync("getCountries", New Object() {params}, Me.getCountriesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCountriesOperationCompleted(ByVal arg As Object)
        ' The event is raised only when at least one handler is attached.
        If (Not (Me.getCountriesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args copy the four values in the same order as the base completion args.
            RaiseEvent getCountriesCompleted(Me, New getCountriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getDeposits(ByVal params As getDepositsInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The namespace used for the request and response must match the server's, or the reply
        ' will not deserialize.
        Dim results() As Object = Me.Invoke("getDeposits", New Object() {params})
        ' If the server answers with a fault, execution never reaches this line.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getDepositsAsync(ByVal params As getDepositsInput)
        ' Delegates to the stateful overload with Nothing.
        Me.getDepositsAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getDepositsAsync(ByVal params As getDepositsInput, ByVal userState As Object)
        ' Lazy creation means asynchronous getDeposits calls are the only ones that allocate this
        ' delegate.
        If (Me.getDepositsOperationCompleted Is Nothing) Then
            Me.getDepositsOperationCompleted = AddressOf Me.OngetDepositsOperationCompleted
        End If
        ' One params object is sent per request; it is wrapped in a single-element argument array.
        Me.InvokeAsync("getDeposits", New Object() {params}, Me.getDepositsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetDepositsOperationCompleted(ByVal arg As Object)
        ' Skips allocating the event args when no one is listening.
        If (Not (Me.getDepositsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive Error rather than an exception, so unchecked failures go unnoticed.
            RaiseEvent getDepositsCompleted(Me, New getDepositsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getDeviceTypes(ByVal params As getDeviceTypesInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' A single params argument fully describes the request.
        Dim results() As Object = Me.Invoke("getDeviceTypes", New Object() {params})
        ' The returned array may be empty when the server sends no entries.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getDeviceTypesAsync(ByVal params As getDeviceTypesInput)
        ' Completion carries Nothing as UserState for calls made here.
        Me.getDeviceTypesAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getDeviceTypesAsync(ByVal params As getDeviceTypesInput, ByVal userState As Object)
        ' Reused across calls, so every asynchronous getDeviceTypes request completes through one
        ' method.
        If (Me.getDeviceTypesOperationCompleted Is Nothing) Then
            Me.getDeviceTypesOperationCompleted = AddressOf Me.OngetDeviceTypesOperationCompleted
        End If
        ' The operation name string is matched against the remote method exactly.
        Me.InvokeAsync("getDeviceTypes", New Object() {params}, Me.getDeviceTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetDeviceTypesOperationCompleted(ByVal arg As Object)
        ' Handlers attached later than this check are not invoked for this completion.
        If (Not (Me.getDeviceTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion args are built from the base class's results without modification.
            RaiseEvent getDeviceTypesCompleted(Me, New getDeviceTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getDIDCountries(ByVal params As getDIDCountriesInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The request blocks the calling thread; the asynchronous overloads avoid that.
        Dim results() As Object = Me.Invoke("getDIDCountries", New Object() {params})
        ' Slot 0 carries the return element because the operation has one output part.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getDIDCountriesAsync(ByVal params As getDIDCountriesInput)
        ' Forwards to the stateful overload with no correlating object.
        Me.getDIDCountriesAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getDIDCountriesAsync(ByVal params As getDIDCountriesInput, ByVal userState As Object)
        ' Created once and reused, in the same way for every operation on this proxy.
        If (Me.getDIDCountriesOperationCompleted Is Nothing) Then
            Me.getDIDCountriesOperationCompleted = AddressOf Me.OngetDIDCountriesOperationCompleted
        End If
        ' The state object given here is the key CancelAsync uses to cancel this request.
        Me.InvokeAsync("getDIDCountries", New Object() {params}, Me.getDIDCountriesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetDIDCountriesOperationCompleted(ByVal arg As Object)
        ' No subscriber means the completion, including any fault, is ignored.
        If (Not (Me.getDIDCountriesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Cancelled flag lets handlers skip results for requests that were stopped.
            RaiseEvent getDIDCountriesCompleted(Me, New getDIDCountriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getDIDsCAN(ByVal params As getDIDsCANInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The reply's first part becomes the return value; any others are ignored.
        Dim results() As Object = Me.Invoke("getDIDsCAN", New Object() {params})
        ' For a reply with five items, the returned array has length five.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getDIDsCANAsync(ByVal params As getDIDsCANInput)
        ' Supplies Nothing as userState.
        Me.getDIDsCANAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getDIDsCANAsync(ByVal params As getDIDsCANInput, ByVal userState As Object)
        ' This check keeps one callback per instance for all asynchronous getDIDsCAN calls.
        If (Me.getDIDsCANOperationCompleted Is Nothing) Then
            Me.getDIDsCANOperationCompleted = AddressOf Me.OngetDIDsCANOperationCompleted
        End If
        ' The request is dispatched and this method returns before any reply.
        Me.InvokeAsync("getDIDsCAN", New Object() {params}, Me.getDIDsCANOperationCompleted, userState)
    End Sub
    
    Private Sub OngetDIDsCANOperationCompleted(ByVal arg As Object)
        ' Completions are delivered only while a handler is attached.
        If (Not (Me.getDIDsCANCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the base completion's outcome to handlers unchanged.
            RaiseEvent getDIDsCANCompleted(Me, New getDIDsCANCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getDIDsInfo(ByVal params As getDIDsInfoInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Faults and transport errors propagate as exceptions to the caller.
        Dim results() As Object = Me.Invoke("getDIDsInfo", New Object() {params})
        ' A null return element becomes a Nothing return value here.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getDIDsInfoAsync(ByVal params As getDIDsInfoInput)
        ' The completion for this call reports a Nothing UserState.
        Me.getDIDsInfoAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getDIDsInfoAsync(ByVal params As getDIDsInfoInput, ByVal userState As Object)
        ' The delegate is created on the first asynchronous getDIDsInfo call.
        If (Me.getDIDsInfoOperationCompleted Is Nothing) Then
            Me.getDIDsInfoOperationCompleted = AddressOf Me.OngetDIDsInfoOperationCompleted
        End If
        ' Each call starts an independent request that completes separately.
        Me.InvokeAsync("getDIDsInfo", New Object() {params}, Me.getDIDsInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OngetDIDsInfoOperationCompleted(ByVal arg As Object)
        ' With no listeners, the reply is discarded.
        If (Not (Me.getDIDsInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers must check Error before reading Results.
            RaiseEvent getDIDsInfoCompleted(Me, New getDIDsInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getDIDsInternationalGeographic(ByVal params As getDIDsInternationalGeographicInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The call blocks until the server responds or the request fails.
        Dim results() As Object = Me.Invoke("getDIDsInternationalGeographic", New Object() {params})
        ' Slot 0 is cast directly; a non-array value throws InvalidCastException.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getDIDsInternationalGeographicAsync(ByVal params As getDIDsInternationalGeographicInput)
        ' Forwards to the two-argument overload.
        Me.getDIDsInternationalGeographicAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getDIDsInternationalGeographicAsync(ByVal params As getDIDsInternationalGeographicInput, ByVal userState As Object)
        ' Set lazily and then shared by all asynchronous getDIDsInternationalGeographic calls on
        ' this instance.
        If (Me.getDIDsInternationalGeographicOperationCompleted Is Nothing) Then
            Me.getDIDsInternationalGeographicOperationCompleted = AddressOf Me.OngetDIDsInternationalGeographicOperationCompleted
        End If
        ' The name string must match the method used by the synchronous call.
        Me.InvokeAsync("getDIDsInternationalGeographic", New Object() {params}, Me.getDIDsInternationalGeographicOperationCompleted, userState)
    End Sub
    
    Private Sub OngetDIDsInternationalGeographicOperationCompleted(ByVal arg As Object)
        ' An unsubscribed event leaves the completion unhandled.
        If (Not (Me.getDIDsInternationalGeographicCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the same four completion values into the operation-specific args type.
            RaiseEvent getDIDsInternationalGeographicCompleted(Me, New getDIDsInternationalGeographicCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getDIDsInternationalNational(ByVal params As getDIDsInternationalNationalInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Wraps params in a single-element array for the RPC call.
        Dim results() As Object = Me.Invoke("getDIDsInternationalNational", New Object() {params})
        ' A two-item reply yields a two-element array.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getDIDsInternationalNationalAsync(ByVal params As getDIDsInternationalNationalInput)
        ' No correlating state is supplied.
        Me.getDIDsInternationalNationalAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getDIDsInternationalNationalAsync(ByVal params As getDIDsInternationalNationalInput, ByVal userState As Object)
        ' One-time delegate creation per instance.
        If (Me.getDIDsInternationalNationalOperationCompleted Is Nothing) Then
            Me.getDIDsInternationalNationalOperationCompleted = AddressOf Me.OngetDIDsInternationalNationalOperationCompleted
        End If
        ' A userState that is unique per call lets handlers and CancelAsync tell the requests
        ' apart.
        Me.InvokeAsync("getDIDsInternationalNational", New Object() {params}, Me.getDIDsInternationalNationalOperationCompleted, userState)
    End Sub
    
    Private Sub OngetDIDsInternationalNationalOperationCompleted(ByVal arg As Object)
        ' Skips the raise when there are no handlers.
        If (Not (Me.getDIDsInternationalNationalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState reach handlers exactly as the base class
            ' reported them.
            RaiseEvent getDIDsInternationalNationalCompleted(Me, New getDIDsInternationalNationalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getDIDsInternationalTollFree(ByVal params As getDIDsInternationalTollFreeInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The call blocks and rethrows any SOAP fault as a SoapException.
        Dim results() As Object = Me.Invoke("getDIDsInternationalTollFree", New Object() {params})
        ' Returns Nothing when the return element is absent or null.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getDIDsInternationalTollFreeAsync(ByVal params As getDIDsInternationalTollFreeInput)
        ' Forwards with Nothing as userState.
        Me.getDIDsInternationalTollFreeAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getDIDsInternationalTollFreeAsync(ByVal params As getDIDsInternationalTollFreeInput, ByVal userState As Object)
        ' Created on first use and kept for later calls.
        If (Me.getDIDsInternationalTollFreeOperationCompleted Is Nothing) Then
            Me.getDIDsInternationalTollFreeOperationCompleted = AddressOf Me.OngetDIDsInternationalTollFreeOperationCompleted
        End If
        ' Returns immediately; results arrive through getDIDsInternationalTollFreeCompleted.
        Me.InvokeAsync("getDIDsInternationalTollFree", New Object() {params}, Me.getDIDsInternationalTollFreeOperationCompleted, userState)
    End Sub
    
    Private Sub OngetDIDsInternationalTollFreeOperationCompleted(ByVal arg As Object)
        ' No handler means the completion is dropped silently.
        If (Not (Me.getDIDsInternationalTollFreeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers see a cancelled request as Cancelled True, with its results left unused.
            RaiseEvent getDIDsInternationalTollFreeCompleted(Me, New getDIDsInternationalTollFreeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getDIDsUSA(ByVal params As getDIDsUSAInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocks for the round trip, and a fault surfaces as an exception.
        Dim results() As Object = Me.Invoke("getDIDsUSA", New Object() {params})
        ' For a reply with four entries, this returns a four-element Object array; a null return
        ' element gives Nothing.
        Return CType(results(0),Object())
    End Function
    
End Class
