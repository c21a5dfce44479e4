' Client-side SOAP proxy calls for one block of the service's operations, all built on the same
' pattern. A blocking function wraps its single input object in a one-element array, sends it
' through the base class Invoke as an RPC-encoded call in the urn:RalreVikService namespace, and
' casts the first returned value to an Object array. The Async subs send the same request through
' InvokeAsync and return without waiting. Each one builds its completion delegate on first use,
' stores it in a per-operation field and reuses it afterwards. When the reply arrives, the
' matching private handler unwraps the InvokeCompletedEventArgs and raises a typed Completed
' event, but only when a handler is attached.
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class RalreVik_Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub getDIDsUSAAsync(ByVal params As getDIDsUSAInput)
        ' Passes Nothing as the user state, so every completion started through this overload
        ' reports Nothing in UserState. A caller that runs several getDIDsUSA requests at once
        ' then has no token to tell the replies apart.
        Me.getDIDsUSAAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getDIDsUSAAsync(ByVal params As getDIDsUSAInput, ByVal userState As Object)
        ' The callback delegate is created on the first asynchronous call and kept in the field.
        ' Every later call on this proxy instance then hands InvokeAsync the same delegate instead
        ' of allocating a new one.
        If (Me.getDIDsUSAOperationCompleted Is Nothing) Then
            Me.getDIDsUSAOperationCompleted = AddressOf Me.OngetDIDsUSAOperationCompleted
        End If
        ' InvokeAsync returns as soon as the request is queued. The reply comes back through the
        ' stored callback, which runs on the synchronization context that was current when this
        ' call started, so in a UI application the Completed event fires on the UI thread. A
        ' transport error or SOAP fault is not thrown here; it arrives later in the Error property
        ' of the completion arguments.
        Me.InvokeAsync("getDIDsUSA", New Object() {params}, Me.getDIDsUSAOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives every getDIDsUSA completion from the base class and turns it into the public typed
    ''' event. It is private because callers subscribe to getDIDsUSACompleted rather than calling
    ''' it.
    ''' </summary>
    Private Sub OngetDIDsUSAOperationCompleted(ByVal arg As Object)
        ' getDIDsUSACompletedEvent is the backing field that Visual Basic generates for the
        ' getDIDsUSACompleted event. It is Nothing while no handler is attached. In that case no
        ' event arguments are built, and the reply, including any error it carries, is silently
        ' dropped.
        If (Not (Me.getDIDsUSACompletedEvent) Is Nothing) Then
            ' The parameter is typed Object to fit the SendOrPostCallback signature. The base
            ' class always passes an InvokeCompletedEventArgs here, so the CType succeeds for
            ' replies that come through InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied across unchanged. The whole
            ' results array is passed, not just element 0, and the typed arguments class picks out
            ' the return value.
            RaiseEvent getDIDsUSACompleted(Me, New getDIDsUSACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getDISAs(ByVal params As getDISAsInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The string must equal this function's own name. Invoke looks up the SOAP method
        ' description by name on this proxy type, so renaming the function without the string,
        ' or the other way round, makes the call fail before any request is sent. The
        ' SoapRpcMethod attribute above sets RPC encoding and the urn:RalreVikService namespace
        ' for both request and reply. A SOAP fault from the service is thrown from here as an
        ' exception.
        Dim results() As Object = Me.Invoke("getDISAs", New Object() {params})
        ' In an RPC reply the return value is the first entry of the results array. When the
        ' service answers with a list of three records, results holds one element, an Object array
        ' of length three, and that inner array is what the caller gets. A nil return gives
        ' Nothing. A scalar return makes CType throw InvalidCastException.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getDISAsAsync(ByVal params As getDISAsInput)
        ' Convenience overload with no user state. It goes through the two-argument form, so the
        ' delegate caching and the event path are the same for both.
        Me.getDISAsAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getDISAsAsync(ByVal params As getDISAsInput, ByVal userState As Object)
        ' The field check and the assignment are not guarded by a lock. Two threads starting their
        ' first getDISAs call together can each assign a delegate. Either delegate points at the
        ' same handler, so the outcome is the same.
        If (Me.getDISAsOperationCompleted Is Nothing) Then
            Me.getDISAsOperationCompleted = AddressOf Me.OngetDISAsOperationCompleted
        End If
        ' One cached delegate serves every outstanding getDISAs call on this instance. Only the
        ' userState passed here, which is also the key CancelAsync uses to cancel a pending call,
        ' shows which request a given completion belongs to.
        Me.InvokeAsync("getDISAs", New Object() {params}, Me.getDISAsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetDISAsOperationCompleted(ByVal arg As Object)
        ' With no subscriber attached, a failed getDISAs call leaves no trace, because the
        ' exception exists only inside the InvokeCompletedEventArgs that is discarded here.
        If (Not (Me.getDISAsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender is the proxy itself, so one handler attached to several proxy instances
            ' can tell from the sender which one finished.
            RaiseEvent getDISAsCompleted(Me, New getDISAsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getDTMFModes(ByVal params As getDTMFModesInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Invoke blocks the calling thread until the reply arrives or the proxy's Timeout elapses.
        ' On a timeout it throws a WebException instead of returning. Calling this from a UI
        ' thread therefore freezes the interface for the whole round trip.
        Dim results() As Object = Me.Invoke("getDTMFModes", New Object() {params})
        ' Only index 0 is read. With RPC encoding, any out or by-reference values the service sent
        ' would follow the return value in this array, and they are ignored here.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getDTMFModesAsync(ByVal params As getDTMFModesInput)
        ' Same shape as the other single-argument overloads: the request is forwarded with a
        ' Nothing user state, and the reply arrives only through getDTMFModesCompleted.
        Me.getDTMFModesAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getDTMFModesAsync(ByVal params As getDTMFModesInput, ByVal userState As Object)
        ' The delegate field is specific to getDTMFModes. Because each operation keeps its own
        ' field, a completion is always routed to the handler for the operation that produced it.
        If (Me.getDTMFModesOperationCompleted Is Nothing) Then
            Me.getDTMFModesOperationCompleted = AddressOf Me.OngetDTMFModesOperationCompleted
        End If
        ' The array literal supplies the arguments in the order the SOAP method declares them.
        ' This operation takes one parameter, so the array has exactly one entry.
        Me.InvokeAsync("getDTMFModes", New Object() {params}, Me.getDTMFModesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetDTMFModesOperationCompleted(ByVal arg As Object)
        ' Attaching a handler after the request was started still works, because this check runs
        ' when the reply arrives, not when the call begins.
        If (Not (Me.getDTMFModesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getDTMFModesCompleted(Me, New getDTMFModesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getForwardings(ByVal params As getForwardingsInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The input object is serialized with SOAP encoding according to the attributes on
        ' getForwardingsInput. Its public members become the parts of the request element.
        Dim results() As Object = Me.Invoke("getForwardings", New Object() {params})
        ' Each element of the returned array stays typed as Object. The caller must cast each one
        ' to whatever type the SOAP deserializer produced for it.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getForwardingsAsync(ByVal params As getForwardingsInput)
        Me.getForwardingsAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getForwardingsAsync(ByVal params As getForwardingsInput, ByVal userState As Object)
        ' Assigning AddressOf Me ties the cached delegate to this instance. A proxy object
        ' therefore stays reachable for as long as any of its calls is in flight.
        If (Me.getForwardingsOperationCompleted Is Nothing) Then
            Me.getForwardingsOperationCompleted = AddressOf Me.OngetForwardingsOperationCompleted
        End If
        ' Nothing is sent synchronously, so exceptions from building or sending the request
        ' surface later in the completion arguments rather than at this call.
        Me.InvokeAsync("getForwardings", New Object() {params}, Me.getForwardingsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetForwardingsOperationCompleted(ByVal arg As Object)
        ' Checking the backing field and then raising the event are two separate steps. A handler
        ' removed in between on another thread can still be called once.
        If (Not (Me.getForwardingsCompletedEvent) Is Nothing) Then
            ' The cast assumes the argument came from InvokeAsync. Calling this handler directly
            ' with any other object would throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getForwardingsCompleted(Me, New getForwardingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getInternationalTypes(ByVal params As getInternationalTypesInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' getInternationalTypes is sent like its neighbours: one input, RPC style, and a reply
        ' element named return, as the SoapElement attribute on the return type states.
        Dim results() As Object = Me.Invoke("getInternationalTypes", New Object() {params})
        ' If the reply carries no return element, results(0) is Nothing and the function returns
        ' Nothing, not an empty array. Callers should test for Nothing before reading Length.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getInternationalTypesAsync(ByVal params As getInternationalTypesInput)
        Me.getInternationalTypesAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getInternationalTypesAsync(ByVal params As getInternationalTypesInput, ByVal userState As Object)
        ' The lazy creation happens inside the public method itself, so no setup call is needed
        ' before the first asynchronous request.
        If (Me.getInternationalTypesOperationCompleted Is Nothing) Then
            Me.getInternationalTypesOperationCompleted = AddressOf Me.OngetInternationalTypesOperationCompleted
        End If
        ' The operation name given here selects both the request element and the method
        ' description. It must match the blocking getInternationalTypes call so that both paths
        ' reach the same service operation.
        Me.InvokeAsync("getInternationalTypes", New Object() {params}, Me.getInternationalTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetInternationalTypesOperationCompleted(ByVal arg As Object)
        ' When the call was cancelled, the completion still comes through here with Cancelled set
        ' to True. Handlers must check that flag before reading any result.
        If (Not (Me.getInternationalTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getInternationalTypesCompleted(Me, New getInternationalTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getIP(ByVal params As getIPInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' getIP uses the same encoding and namespace as the other operations in this block. Only
        ' the operation name and the input type differ.
        Dim results() As Object = Me.Invoke("getIP", New Object() {params})
        ' The cast does not copy the array; the caller receives the instance the deserializer
        ' built.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getIPAsync(ByVal params As getIPInput)
        Me.getIPAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getIPAsync(ByVal params As getIPInput, ByVal userState As Object)
        ' The same caching pattern as the other operations, kept per operation so getIP
        ' completions never reach another operation's handler.
        If (Me.getIPOperationCompleted Is Nothing) Then
            Me.getIPOperationCompleted = AddressOf Me.OngetIPOperationCompleted
        End If
        ' A user state given here comes back unchanged in the UserState of
        ' getIPCompletedEventArgs, which is how a caller matches one reply to its request.
        Me.InvokeAsync("getIP", New Object() {params}, Me.getIPOperationCompleted, userState)
    End Sub
    
    Private Sub OngetIPOperationCompleted(ByVal arg As Object)
        ' No handler means no work, so firing getIPAsync without a subscriber sends the request
        ' and ignores the answer.
        If (Not (Me.getIPCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getIPCompleted(Me, New getIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getIVRs(ByVal params As getIVRsInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' A SOAP fault returned by the service is thrown from this call as a SoapException before
        ' the return line runs.
        Dim results() As Object = Me.Invoke("getIVRs", New Object() {params})
        ' The returned array's length follows whatever the service sent, and it is zero when the
        ' reply holds an empty array.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getIVRsAsync(ByVal params As getIVRsInput)
        Me.getIVRsAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getIVRsAsync(ByVal params As getIVRsInput, ByVal userState As Object)
        ' The field starts as Nothing on a new proxy instance, so the first getIVRsAsync call on
        ' each instance pays for creating the delegate.
        If (Me.getIVRsOperationCompleted Is Nothing) Then
            Me.getIVRsOperationCompleted = AddressOf Me.OngetIVRsOperationCompleted
        End If
        ' Concurrent getIVRs requests can finish in any order, and each one raises
        ' getIVRsCompleted separately.
        Me.InvokeAsync("getIVRs", New Object() {params}, Me.getIVRsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetIVRsOperationCompleted(ByVal arg As Object)
        ' The event arguments are created only after a subscriber is confirmed, which avoids
        ' building an object that nobody reads.
        If (Not (Me.getIVRsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getIVRsCompleted(Me, New getIVRsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getLanguages(ByVal params As getLanguagesInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Parameter and return names on the wire come from the attributes; the function name only
        ' has to match the string passed to Invoke.
        Dim results() As Object = Me.Invoke("getLanguages", New Object() {params})
        ' Casting to Object() rather than to a typed array keeps the proxy working however the
        ' reply's element types are declared in SOAP encoding.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getLanguagesAsync(ByVal params As getLanguagesInput)
        Me.getLanguagesAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getLanguagesAsync(ByVal params As getLanguagesInput, ByVal userState As Object)
        ' The cached delegate is never cleared, so it lives as long as the proxy instance does.
        If (Me.getLanguagesOperationCompleted Is Nothing) Then
            Me.getLanguagesOperationCompleted = AddressOf Me.OngetLanguagesOperationCompleted
        End If
        ' Cancelling through the base class CancelAsync with the same user state ends this
        ' request, and the handler then sees Cancelled set to True.
        Me.InvokeAsync("getLanguages", New Object() {params}, Me.getLanguagesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetLanguagesOperationCompleted(ByVal arg As Object)
        ' The completion is raised through the proxy's event, so several subscribers each receive
        ' the same getLanguagesCompletedEventArgs instance.
        If (Not (Me.getLanguagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getLanguagesCompleted(Me, New getLanguagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getLockInternational(ByVal params As getLockInternationalInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking call. Because the base class serializes the request and waits for the reply on
        ' the calling thread, the same proxy instance can run other calls from other threads at
        ' the same time.
        Dim results() As Object = Me.Invoke("getLockInternational", New Object() {params})
        ' The first results entry is the whole returned list. A service answer with zero items
        ' gives an empty Object array, not Nothing.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getLockInternationalAsync(ByVal params As getLockInternationalInput)
        Me.getLockInternationalAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getLockInternationalAsync(ByVal params As getLockInternationalInput, ByVal userState As Object)
        ' This check is what lets one delegate serve every getLockInternational request without
        ' rebuilding it.
        If (Me.getLockInternationalOperationCompleted Is Nothing) Then
            Me.getLockInternationalOperationCompleted = AddressOf Me.OngetLockInternationalOperationCompleted
        End If
        ' The input travels as the single RPC argument, and the reply is decoded before the
        ' callback runs.
        Me.InvokeAsync("getLockInternational", New Object() {params}, Me.getLockInternationalOperationCompleted, userState)
    End Sub
    
    Private Sub OngetLockInternationalOperationCompleted(ByVal arg As Object)
        ' An exception thrown inside a subscriber's handler is not caught here, so it propagates
        ' on the thread that runs the completion.
        If (Not (Me.getLockInternationalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getLockInternationalCompleted(Me, New getLockInternationalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getMusicOnHold(ByVal params As getMusicOnHoldInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' getMusicOnHold blocks just as the other synchronous operations do, and is subject to the
        ' same Timeout.
        Dim results() As Object = Me.Invoke("getMusicOnHold", New Object() {params})
        ' Index 0 exists only when the reply produced a results array. A fault is thrown earlier,
        ' so the cast never sees a failed call.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getMusicOnHoldAsync(ByVal params As getMusicOnHoldInput)
        Me.getMusicOnHoldAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getMusicOnHoldAsync(ByVal params As getMusicOnHoldInput, ByVal userState As Object)
        ' Each getXxxAsync pair shares one field per operation: the one-argument overload reaches
        ' this same field through its call into this overload.
        If (Me.getMusicOnHoldOperationCompleted Is Nothing) Then
            Me.getMusicOnHoldOperationCompleted = AddressOf Me.OngetMusicOnHoldOperationCompleted
        End If
        ' The return value is not available here; it reaches the caller only through
        ' getMusicOnHoldCompletedEventArgs.
        Me.InvokeAsync("getMusicOnHold", New Object() {params}, Me.getMusicOnHoldOperationCompleted, userState)
    End Sub
    
    Private Sub OngetMusicOnHoldOperationCompleted(ByVal arg As Object)
        ' When no subscriber is attached, the reply is dropped even if Error holds an exception.
        If (Not (Me.getMusicOnHoldCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getMusicOnHoldCompleted(Me, New getMusicOnHoldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getNAT(ByVal params As getNATInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The operation name and the input type are the only things that change from one
        ' synchronous method to the next in this block.
        Dim results() As Object = Me.Invoke("getNAT", New Object() {params})
        ' A nil or missing return gives Nothing; any non-array value makes CType throw.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getNATAsync(ByVal params As getNATInput)
        Me.getNATAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getNATAsync(ByVal params As getNATInput, ByVal userState As Object)
        ' Lazy creation keeps proxies that never make an asynchronous getNAT call from holding
        ' this delegate.
        If (Me.getNATOperationCompleted Is Nothing) Then
            Me.getNATOperationCompleted = AddressOf Me.OngetNATOperationCompleted
        End If
        ' The user state is stored with the pending call, and the base class CancelAsync uses it
        ' to find and cancel that call.
        Me.InvokeAsync("getNAT", New Object() {params}, Me.getNATOperationCompleted, userState)
    End Sub
    
    Private Sub OngetNATOperationCompleted(ByVal arg As Object)
        ' The same subscriber guard as the other handlers, so without a subscriber the getNAT
        ' result is discarded.
        If (Not (Me.getNATCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getNATCompleted(Me, New getNATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getPackages(ByVal params As getPackagesInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' getPackages is serialized with SOAP RPC encoding. A service expecting document/literal
        ' messages would not understand this request.
        Dim results() As Object = Me.Invoke("getPackages", New Object() {params})
        ' Every element of the returned array keeps the runtime type the deserializer gave it, and
        ' callers cast each one.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getPackagesAsync(ByVal params As getPackagesInput)
        Me.getPackagesAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getPackagesAsync(ByVal params As getPackagesInput, ByVal userState As Object)
        ' Only the first call on an instance reaches the assignment; afterwards the field is
        ' already set.
        If (Me.getPackagesOperationCompleted Is Nothing) Then
            Me.getPackagesOperationCompleted = AddressOf Me.OngetPackagesOperationCompleted
        End If
        ' The request runs in the background, and the calling thread continues at once.
        Me.InvokeAsync("getPackages", New Object() {params}, Me.getPackagesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetPackagesOperationCompleted(ByVal arg As Object)
        ' If no handler is attached when the reply lands, the result is lost and cannot be fetched
        ' later.
        If (Not (Me.getPackagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getPackagesCompleted(Me, New getPackagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getPhonebook(ByVal params As getPhonebookInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' getPhonebook blocks the caller for the whole round trip.
        Dim results() As Object = Me.Invoke("getPhonebook", New Object() {params})
        ' The caller receives the deserialized array from the first results slot.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getPhonebookAsync(ByVal params As getPhonebookInput)
        Me.getPhonebookAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getPhonebookAsync(ByVal params As getPhonebookInput, ByVal userState As Object)
        ' The cached delegate always points at OngetPhonebookOperationCompleted on this instance.
        If (Me.getPhonebookOperationCompleted Is Nothing) Then
            Me.getPhonebookOperationCompleted = AddressOf Me.OngetPhonebookOperationCompleted
        End If
        ' Replies from several concurrent getPhonebook requests all raise the same event, and only
        ' the user state tells them apart.
        Me.InvokeAsync("getPhonebook", New Object() {params}, Me.getPhonebookOperationCompleted, userState)
    End Sub
    
    Private Sub OngetPhonebookOperationCompleted(ByVal arg As Object)
        ' The guard means a getPhonebook reply is built into event arguments only for attached
        ' subscribers.
        If (Not (Me.getPhonebookCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getPhonebookCompleted(Me, New getPhonebookCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getPlayInstructions(ByVal params As getPlayInstructionsInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' getPlayInstructions sends one input object as the RPC argument and waits for the reply.
        Dim results() As Object = Me.Invoke("getPlayInstructions", New Object() {params})
        ' An empty reply list gives a zero-length array, and a nil return gives Nothing.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getPlayInstructionsAsync(ByVal params As getPlayInstructionsInput)
        Me.getPlayInstructionsAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getPlayInstructionsAsync(ByVal params As getPlayInstructionsInput, ByVal userState As Object)
        ' The delegate is created once per instance on first use.
        If (Me.getPlayInstructionsOperationCompleted Is Nothing) Then
            Me.getPlayInstructionsOperationCompleted = AddressOf Me.OngetPlayInstructionsOperationCompleted
        End If
        ' Errors surface in the Error property of the completion arguments, not as exceptions
        ' thrown here.
        Me.InvokeAsync("getPlayInstructions", New Object() {params}, Me.getPlayInstructionsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetPlayInstructionsOperationCompleted(ByVal arg As Object)
        ' The Cancelled flag is passed through, so handlers can tell a cancelled request from one
        ' that failed.
        If (Not (Me.getPlayInstructionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getPlayInstructionsCompleted(Me, New getPlayInstructionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getProtocols(ByVal params As getProtocolsInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' getProtocols is subject to the proxy's Timeout; on expiry a WebException is thrown
        ' instead of a result being returned.
        Dim results() As Object = Me.Invoke("getProtocols", New Object() {params})
        ' Only the first entry of the results array is used.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getProtocolsAsync(ByVal params As getProtocolsInput)
        Me.getProtocolsAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getProtocolsAsync(ByVal params As getProtocolsInput, ByVal userState As Object)
        ' The per-operation field keeps getProtocols completions separate from the other
        ' operations' completions.
        If (Me.getProtocolsOperationCompleted Is Nothing) Then
            Me.getProtocolsOperationCompleted = AddressOf Me.OngetProtocolsOperationCompleted
        End If
        ' The completion runs on the synchronization context captured when this call was made.
        Me.InvokeAsync("getProtocols", New Object() {params}, Me.getProtocolsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetProtocolsOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a subscriber exists at completion time.
        If (Not (Me.getProtocolsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getProtocolsCompleted(Me, New getProtocolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getProvinces(ByVal params As getProvincesInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' getProvinces follows the same blocking RPC pattern as the other synchronous calls.
        Dim results() As Object = Me.Invoke("getProvinces", New Object() {params})
        ' A nil return gives Nothing, so callers should test for it before iterating.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getProvincesAsync(ByVal params As getProvincesInput)
        Me.getProvincesAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getProvincesAsync(ByVal params As getProvincesInput, ByVal userState As Object)
        ' The first asynchronous call on the instance creates and stores the delegate.
        If (Me.getProvincesOperationCompleted Is Nothing) Then
            Me.getProvincesOperationCompleted = AddressOf Me.OngetProvincesOperationCompleted
        End If
        ' The user state is returned unchanged in getProvincesCompletedEventArgs.
        Me.InvokeAsync("getProvinces", New Object() {params}, Me.getProvincesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetProvincesOperationCompleted(ByVal arg As Object)
        ' The arguments are built only when at least one handler is attached.
        If (Not (Me.getProvincesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getProvincesCompleted(Me, New getProvincesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getRateCentersCAN(ByVal params As getRateCentersCANInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The CAN and USA rate-center calls are separate operations with their own input types and
        ' operation names.
        Dim results() As Object = Me.Invoke("getRateCentersCAN", New Object() {params})
        ' The returned array is passed on as the deserializer built it.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getRateCentersCANAsync(ByVal params As getRateCentersCANInput)
        Me.getRateCentersCANAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getRateCentersCANAsync(ByVal params As getRateCentersCANInput, ByVal userState As Object)
        ' This field is separate from the USA variant's field, so their completions never cross.
        If (Me.getRateCentersCANOperationCompleted Is Nothing) Then
            Me.getRateCentersCANOperationCompleted = AddressOf Me.OngetRateCentersCANOperationCompleted
        End If
        ' The request returns immediately, and the reply raises getRateCentersCANCompleted.
        Me.InvokeAsync("getRateCentersCAN", New Object() {params}, Me.getRateCentersCANOperationCompleted, userState)
    End Sub
    
    Private Sub OngetRateCentersCANOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the reply is dropped, errors included.
        If (Not (Me.getRateCentersCANCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getRateCentersCANCompleted(Me, New getRateCentersCANCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getRateCentersUSA(ByVal params As getRateCentersUSAInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking call for the USA rate centers, separate from the CAN operation above.
        Dim results() As Object = Me.Invoke("getRateCentersUSA", New Object() {params})
        ' The first results entry holds the returned list, and a nil return gives Nothing.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getRateCentersUSAAsync(ByVal params As getRateCentersUSAInput)
        ' Forwards with a Nothing user state, so individual requests started here cannot be told
        ' apart or cancelled one by one.
        Me.getRateCentersUSAAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getRateCentersUSAAsync(ByVal params As getRateCentersUSAInput, ByVal userState As Object)
        ' The delegate is cached per instance and points at OngetRateCentersUSAOperationCompleted.
        If (Me.getRateCentersUSAOperationCompleted Is Nothing) Then
            Me.getRateCentersUSAOperationCompleted = AddressOf Me.OngetRateCentersUSAOperationCompleted
        End If
        ' The result of this request reaches the caller only through the completion delegate
        ' passed here.
        Me.InvokeAsync("getRateCentersUSA", New Object() {params}, Me.getRateCentersUSAOperationCompleted, userState)
    End Sub
    
End Class
