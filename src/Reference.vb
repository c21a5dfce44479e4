' Client-side SOAP proxy for a remote account and telephony configuration service, plus the
' parameter classes that carry its requests. Each remote operation follows one path: the
' synchronous method packs its single params object into a one-element array, hands it to the
' inherited Invoke, and unwraps element 0 of the reply. The Async overloads instead call
' InvokeAsync with a completion delegate, created on first use, that later raises the matching
' Completed event. The only state the proxy keeps is one cached SendOrPostCallback per operation.
' The Input classes are plain property bags whose attributes control how each value is written as
' a SOAP-encoded element.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class RalreVik_Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion delegate for setDIDVoicemail. It stays Nothing until the first asynchronous call,
    ''' so a proxy used only synchronously never creates it. Every later asynchronous call reuses
    ''' the same instance.
    ''' </summary>
    Private setDIDVoicemailOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion delegate for setDISA, created by setDISAAsync on first use and reused afterwards.
    ''' </summary>
    Private setDISAOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion delegate for setForwarding, cached the same way.
    ''' </summary>
    Private setForwardingOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion delegate for setIVR, filled in lazily by setIVRAsync.
    ''' </summary>
    Private setIVROperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion delegate for setPhonebook, filled in lazily by setPhonebookAsync.
    ''' </summary>
    Private setPhonebookOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion delegate for setRingGroup, filled in lazily by setRingGroupAsync.
    ''' </summary>
    Private setRingGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion delegate for setSIPURI, filled in lazily by setSIPURIAsync.
    ''' </summary>
    Private setSIPURIOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion delegate for setSubAccount, filled in lazily by setSubAccountAsync.
    ''' </summary>
    Private setSubAccountOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion delegate for setTimeConditions, filled in lazily by setTimeConditionsAsync.
    ''' </summary>
    Private setTimeConditionsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion delegate for setVoicemail, filled in lazily by setVoicemailAsync.
    ''' </summary>
    Private setVoicemailOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion delegate for signupClient, filled in lazily by signupClientAsync.
    ''' </summary>
    Private signupClientOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion delegate for unconnectDID, filled in lazily by unconnectDIDAsync.
    ''' </summary>
    Private unconnectDIDOperationCompleted As System.Threading.SendOrPostCallback
    
    '''<remarks/>
    Public Event setDIDVoicemailCompleted As setDIDVoicemailCompletedEventHandler
    
    '''<remarks/>
    Public Event setDISACompleted As setDISACompletedEventHandler
    
    '''<remarks/>
    Public Event setForwardingCompleted As setForwardingCompletedEventHandler
    
    '''<remarks/>
    Public Event setIVRCompleted As setIVRCompletedEventHandler
    
    '''<remarks/>
    Public Event setPhonebookCompleted As setPhonebookCompletedEventHandler
    
    '''<remarks/>
    Public Event setRingGroupCompleted As setRingGroupCompletedEventHandler
    
    '''<remarks/>
    Public Event setSIPURICompleted As setSIPURICompletedEventHandler
    
    '''<remarks/>
    Public Event setSubAccountCompleted As setSubAccountCompletedEventHandler
    
    '''<remarks/>
    Public Event setTimeConditionsCompleted As setTimeConditionsCompletedEventHandler
    
    '''<remarks/>
    Public Event setVoicemailCompleted As setVoicemailCompletedEventHandler
    
    '''<remarks/>
    Public Event signupClientCompleted As signupClientCompletedEventHandler
    
    '''<remarks/>
    Public Event unconnectDIDCompleted As unconnectDIDCompletedEventHandler
    
    '''<remarks/>
    Public Overloads Sub setDIDVoicemailAsync(ByVal params As setDIDVoicemailInput)
        ' Forwards to the two-argument overload with no user state, so the Completed event reports
        ' UserState as Nothing and handlers cannot tell overlapping calls apart by it.
        Me.setDIDVoicemailAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setDIDVoicemailAsync(ByVal params As setDIDVoicemailInput, ByVal userState As Object)
        ' Binding the handler only once means InvokeAsync receives the same delegate instance on
        ' every call for this operation. This avoids allocating a new delegate per request.
        If (Me.setDIDVoicemailOperationCompleted Is Nothing) Then
            Me.setDIDVoicemailOperationCompleted = AddressOf Me.OnsetDIDVoicemailOperationCompleted
        End If
        ' Returns at once. The base class sends the request in the background and later posts the
        ' callback through the synchronization context captured at this call. With a UI context,
        ' the Completed event therefore fires on the thread that started the call.
        Me.InvokeAsync("setDIDVoicemail", New Object() {params}, Me.setDIDVoicemailOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs through the cached delegate when the call ends, whether it succeeded, failed or was
    ''' cancelled. The base class passes an InvokeCompletedEventArgs as the untyped argument, which
    ''' is why a plain CType is used.
    ''' </summary>
    Private Sub OnsetDIDVoicemailOperationCompleted(ByVal arg As Object)
        ' setDIDVoicemailCompletedEvent is the hidden delegate field Visual Basic creates for the
        ' setDIDVoicemailCompleted event. It is Nothing while no handler is attached, so with no
        ' subscribers the outcome is dropped and no event arguments are built.
        If (Not (Me.setDIDVoicemailCompletedEvent) Is Nothing) Then
            ' The cast fails only if something other than the base class calls this method with a
            ' different argument type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the raw response array, Error any exception from the call, and
            ' Cancelled whether CancelAsync stopped it. All four values pass unchanged into the
            ' typed arguments for handlers.
            RaiseEvent setDIDVoicemailCompleted(Me, New setDIDVoicemailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function setDISA(ByVal params As setDISAInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Invoke looks up this method by name to read its SoapRpcMethod attribute, serializes
        ' params as the single RPC argument, and blocks until the reply arrives. SOAP faults and
        ' transport errors surface here as exceptions, not as return values.
        Dim results() As Object = Me.Invoke("setDISA", New Object() {params})
        ' Element 0 holds the value tagged as return and is cast to an object array. If the
        ' reply's return value is Nothing, the caller receives Nothing.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub setDISAAsync(ByVal params As setDISAInput)
        ' Starts setDISA with no user state.
        Me.setDISAAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setDISAAsync(ByVal params As setDISAInput, ByVal userState As Object)
        ' Creates the completion delegate only on the first asynchronous setDISA call.
        If (Me.setDISAOperationCompleted Is Nothing) Then
            Me.setDISAOperationCompleted = AddressOf Me.OnsetDISAOperationCompleted
        End If
        ' The operation name must match the name of the synchronous setDISA method, because the
        ' base class finds the SOAP metadata through it.
        Me.InvokeAsync("setDISA", New Object() {params}, Me.setDISAOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base class's completion data into a setDISACompleted event for any attached
    ''' handlers.
    ''' </summary>
    Private Sub OnsetDISAOperationCompleted(ByVal arg As Object)
        ' Skips the work when the hidden event field is Nothing, meaning no handler is attached.
        If (Not (Me.setDISACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' An error or cancellation travels inside the event arguments rather than being
            ' thrown, so handlers must check Error and Cancelled before using Results.
            RaiseEvent setDISACompleted(Me, New setDISACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function setForwarding(ByVal params As setForwardingInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking call. The setForwardingInput object becomes the single encoded parameter under
        ' the RPC namespace named in the attribute.
        Dim results() As Object = Me.Invoke("setForwarding", New Object() {params})
        ' Only the first reply element is returned; any further elements in the array are ignored.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub setForwardingAsync(ByVal params As setForwardingInput)
        ' Runs setForwarding asynchronously with no user state.
        Me.setForwardingAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setForwardingAsync(ByVal params As setForwardingInput, ByVal userState As Object)
        ' Same lazy creation of the completion delegate as for the other operations.
        If (Me.setForwardingOperationCompleted Is Nothing) Then
            Me.setForwardingOperationCompleted = AddressOf Me.OnsetForwardingOperationCompleted
        End If
        ' Returns immediately; the outcome arrives only through setForwardingCompleted.
        Me.InvokeAsync("setForwarding", New Object() {params}, Me.setForwardingOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetForwardingOperationCompleted(ByVal arg As Object)
        ' No handler means nothing is raised and the result is discarded.
        If (Not (Me.setForwardingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState through unchanged.
            RaiseEvent setForwardingCompleted(Me, New setForwardingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function setIVR(ByVal params As setIVRInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Sends setIVRInput and waits for the reply; any failure is thrown to the caller.
        Dim results() As Object = Me.Invoke("setIVR", New Object() {params})
        ' Casts the return element to an object array for the caller.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub setIVRAsync(ByVal params As setIVRInput)
        Me.setIVRAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setIVRAsync(ByVal params As setIVRInput, ByVal userState As Object)
        ' The delegate is created only once per proxy instance.
        If (Me.setIVROperationCompleted Is Nothing) Then
            Me.setIVROperationCompleted = AddressOf Me.OnsetIVROperationCompleted
        End If
        ' The userState given here comes back unchanged in setIVRCompleted, and it is also the key
        ' CancelAsync uses to find this call.
        Me.InvokeAsync("setIVR", New Object() {params}, Me.setIVROperationCompleted, userState)
    End Sub
    
    Private Sub OnsetIVROperationCompleted(ByVal arg As Object)
        ' Raises the event only when at least one handler is attached.
        If (Not (Me.setIVRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setIVRCompleted(Me, New setIVRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function setPhonebook(ByVal params As setPhonebookInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking setPhonebook call built the same way as the other synchronous operations.
        Dim results() As Object = Me.Invoke("setPhonebook", New Object() {params})
        ' Unwraps the value tagged as return.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub setPhonebookAsync(ByVal params As setPhonebookInput)
        Me.setPhonebookAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setPhonebookAsync(ByVal params As setPhonebookInput, ByVal userState As Object)
        ' Lazily binds OnsetPhonebookOperationCompleted.
        If (Me.setPhonebookOperationCompleted Is Nothing) Then
            Me.setPhonebookOperationCompleted = AddressOf Me.OnsetPhonebookOperationCompleted
        End If
        ' Queues the request and returns without waiting.
        Me.InvokeAsync("setPhonebook", New Object() {params}, Me.setPhonebookOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetPhonebookOperationCompleted(ByVal arg As Object)
        ' Avoids building event arguments when nobody is listening.
        If (Not (Me.setPhonebookCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setPhonebookCompleted(Me, New setPhonebookCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function setRingGroup(ByVal params As setRingGroupInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking setRingGroup call; the params object is wrapped in a one-element array because
        ' Invoke expects one entry per RPC parameter.
        Dim results() As Object = Me.Invoke("setRingGroup", New Object() {params})
        ' Returns the reply's return value as an object array.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub setRingGroupAsync(ByVal params As setRingGroupInput)
        Me.setRingGroupAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setRingGroupAsync(ByVal params As setRingGroupInput, ByVal userState As Object)
        ' Lazily binds OnsetRingGroupOperationCompleted.
        If (Me.setRingGroupOperationCompleted Is Nothing) Then
            Me.setRingGroupOperationCompleted = AddressOf Me.OnsetRingGroupOperationCompleted
        End If
        ' Asynchronous setRingGroup; the result is delivered through setRingGroupCompleted.
        Me.InvokeAsync("setRingGroup", New Object() {params}, Me.setRingGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetRingGroupOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached.
        If (Not (Me.setRingGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setRingGroupCompleted(Me, New setRingGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function setSIPURI(ByVal params As setSIPURIInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking setSIPURI call.
        Dim results() As Object = Me.Invoke("setSIPURI", New Object() {params})
        ' Unwraps element 0 of the reply.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub setSIPURIAsync(ByVal params As setSIPURIInput)
        Me.setSIPURIAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setSIPURIAsync(ByVal params As setSIPURIInput, ByVal userState As Object)
        ' Lazily binds OnsetSIPURIOperationCompleted.
        If (Me.setSIPURIOperationCompleted Is Nothing) Then
            Me.setSIPURIOperationCompleted = AddressOf Me.OnsetSIPURIOperationCompleted
        End If
        ' Asynchronous setSIPURI with the caller's user state.
        Me.InvokeAsync("setSIPURI", New Object() {params}, Me.setSIPURIOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetSIPURIOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached.
        If (Not (Me.setSIPURICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setSIPURICompleted(Me, New setSIPURICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function setSubAccount(ByVal params As setSubAccountInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking setSubAccount call.
        Dim results() As Object = Me.Invoke("setSubAccount", New Object() {params})
        ' Unwraps element 0 of the reply.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub setSubAccountAsync(ByVal params As setSubAccountInput)
        Me.setSubAccountAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setSubAccountAsync(ByVal params As setSubAccountInput, ByVal userState As Object)
        ' Lazily binds OnsetSubAccountOperationCompleted.
        If (Me.setSubAccountOperationCompleted Is Nothing) Then
            Me.setSubAccountOperationCompleted = AddressOf Me.OnsetSubAccountOperationCompleted
        End If
        ' Asynchronous setSubAccount with the caller's user state.
        Me.InvokeAsync("setSubAccount", New Object() {params}, Me.setSubAccountOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetSubAccountOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached.
        If (Not (Me.setSubAccountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setSubAccountCompleted(Me, New setSubAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function setTimeConditions(ByVal params As setTimeConditionsInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking setTimeConditions call carrying a setTimeConditionsInput.
        Dim results() As Object = Me.Invoke("setTimeConditions", New Object() {params})
        ' Unwraps element 0 of the reply.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub setTimeConditionsAsync(ByVal params As setTimeConditionsInput)
        Me.setTimeConditionsAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setTimeConditionsAsync(ByVal params As setTimeConditionsInput, ByVal userState As Object)
        ' Lazily binds OnsetTimeConditionsOperationCompleted.
        If (Me.setTimeConditionsOperationCompleted Is Nothing) Then
            Me.setTimeConditionsOperationCompleted = AddressOf Me.OnsetTimeConditionsOperationCompleted
        End If
        ' Asynchronous setTimeConditions with the caller's user state.
        Me.InvokeAsync("setTimeConditions", New Object() {params}, Me.setTimeConditionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetTimeConditionsOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached.
        If (Not (Me.setTimeConditionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setTimeConditionsCompleted(Me, New setTimeConditionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function setVoicemail(ByVal params As setVoicemailInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking setVoicemail call carrying a setVoicemailInput.
        Dim results() As Object = Me.Invoke("setVoicemail", New Object() {params})
        ' Unwraps element 0 of the reply.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub setVoicemailAsync(ByVal params As setVoicemailInput)
        Me.setVoicemailAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setVoicemailAsync(ByVal params As setVoicemailInput, ByVal userState As Object)
        ' Lazily binds OnsetVoicemailOperationCompleted.
        If (Me.setVoicemailOperationCompleted Is Nothing) Then
            Me.setVoicemailOperationCompleted = AddressOf Me.OnsetVoicemailOperationCompleted
        End If
        ' Asynchronous setVoicemail with the caller's user state.
        Me.InvokeAsync("setVoicemail", New Object() {params}, Me.setVoicemailOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetVoicemailOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached.
        If (Not (Me.setVoicemailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setVoicemailCompleted(Me, New setVoicemailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function signupClient(ByVal params As signupClientInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking signupClient call carrying a signupClientInput.
        Dim results() As Object = Me.Invoke("signupClient", New Object() {params})
        ' Unwraps element 0 of the reply.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub signupClientAsync(ByVal params As signupClientInput)
        Me.signupClientAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub signupClientAsync(ByVal params As signupClientInput, ByVal userState As Object)
        ' Lazily binds OnsignupClientOperationCompleted.
        If (Me.signupClientOperationCompleted Is Nothing) Then
            Me.signupClientOperationCompleted = AddressOf Me.OnsignupClientOperationCompleted
        End If
        ' Asynchronous signupClient with the caller's user state.
        Me.InvokeAsync("signupClient", New Object() {params}, Me.signupClientOperationCompleted, userState)
    End Sub
    
    Private Sub OnsignupClientOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached.
        If (Not (Me.signupClientCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent signupClientCompleted(Me, New signupClientCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function unconnectDID(ByVal params As unconnectDIDInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocking unconnectDID call carrying an unconnectDIDInput.
        Dim results() As Object = Me.Invoke("unconnectDID", New Object() {params})
        ' Unwraps element 0 of the reply.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub unconnectDIDAsync(ByVal params As unconnectDIDInput)
        Me.unconnectDIDAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub unconnectDIDAsync(ByVal params As unconnectDIDInput, ByVal userState As Object)
        ' Lazily binds OnunconnectDIDOperationCompleted.
        If (Me.unconnectDIDOperationCompleted Is Nothing) Then
            Me.unconnectDIDOperationCompleted = AddressOf Me.OnunconnectDIDOperationCompleted
        End If
        ' Asynchronous unconnectDID with the caller's user state.
        Me.InvokeAsync("unconnectDID", New Object() {params}, Me.unconnectDIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnunconnectDIDOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached.
        If (Not (Me.unconnectDIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent unconnectDIDCompleted(Me, New unconnectDIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' Makes the base class's protected CancelAsync public through Shadows. The pending call is
        ' found by the same userState object passed to an Async method, and its Completed event
        ' then reports Cancelled.
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Returns True only for an absolute URL whose host is localhost in any letter case and whose
    ''' port is 1024 or higher. For example, a localhost URL on port 8080 gives True, while the same
    ''' host on the default HTTP port 80 gives False.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Is compares references, so only Nothing and the String.Empty instance itself return
        ' False here. Any other text continues to New Uri, which throws UriFormatException if it
        ' is not an absolute URI.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class addChargeInput
    
    ''' <summary>
    ''' Each Input class here carries the same api_username and api_password pair, so credentials
    ''' travel inside every request object rather than being set on the proxy.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Text that the client property's attribute tags as an XML Schema integer, so it should hold
    ''' digits only, for example "1001".
    ''' </summary>
    Private clientField As String
    
    ''' <summary>
    ''' Decimal keeps the amount exact, so 1.10 stays 1.10 instead of becoming a binary fraction. As
    ''' a value type it is 0 until set and is still written out.
    ''' </summary>
    Private chargeField As Decimal
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Defaults to False when never assigned.
    ''' </summary>
    Private testField As Boolean
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property client() As String
        Get
            ' Returned exactly as stored; no digit check is made on this side before
            ' serialization.
            Return Me.clientField
        End Get
        Set
            Me.clientField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property charge() As Decimal
        Get
            ' Value type, so reading it never yields Nothing.
            Return Me.chargeField
        End Get
        Set
            Me.chargeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property test() As Boolean
        Get
            Return Me.testField
        End Get
        Set
            Me.testField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class unconnectDIDInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Written as an ordinary string with no integer DataType, so whatever text is stored is sent
    ''' unchanged.
    ''' </summary>
    Private didField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property did() As String
        Get
            ' Returns Nothing until did is assigned.
            Return Me.didField
        End Get
        Set
            Me.didField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class signupClientInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    Private firstnameField As String
    
    Private lastnameField As String
    
    Private companyField As String
    
    Private addressField As String
    
    Private cityField As String
    
    Private stateField As String
    
    Private countryField As String
    
    Private zipField As String
    
    Private phone_numberField As String
    
    Private emailField As String
    
    ''' <summary>
    ''' Sent alongside email as a separate value; no comparison between the two happens on this
    ''' side.
    ''' </summary>
    Private confirm_emailField As String
    
    Private passwordField As String
    
    ''' <summary>
    ''' Sent alongside password; no comparison between the two happens on this side.
    ''' </summary>
    Private confirm_passwordField As String
    
    ''' <summary>
    ''' Boolean, so it defaults to False unless set to True before the request is sent.
    ''' </summary>
    Private activateField As Boolean
    
    ''' <summary>
    ''' Backing text for balance_management, which its property tags as an XML Schema integer, so it
    ''' should hold digits only.
    ''' </summary>
    Private balance_managementField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property firstname() As String
        Get
            Return Me.firstnameField
        End Get
        Set
            Me.firstnameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property lastname() As String
        Get
            Return Me.lastnameField
        End Get
        Set
            Me.lastnameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property company() As String
        Get
            Return Me.companyField
        End Get
        Set
            Me.companyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property address() As String
        Get
            Return Me.addressField
        End Get
        Set
            Me.addressField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property city() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property state() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property zip() As String
        Get
            Return Me.zipField
        End Get
        Set
            Me.zipField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property phone_number() As String
        Get
            Return Me.phone_numberField
        End Get
        Set
            Me.phone_numberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property confirm_email() As String
        Get
            Return Me.confirm_emailField
        End Get
        Set
            Me.confirm_emailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property confirm_password() As String
        Get
            Return Me.confirm_passwordField
        End Get
        Set
            Me.confirm_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property activate() As Boolean
        Get
            Return Me.activateField
        End Get
        Set
            Me.activateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property balance_management() As String
        Get
            ' Returned as stored, with no check that it is numeric.
            Return Me.balance_managementField
        End Get
        Set
            Me.balance_managementField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class setVoicemailInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Backing text for mailbox, which its property tags as an XML Schema integer, so a value such
    ''' as "101" is expected.
    ''' </summary>
    Private mailboxField As String
    
    Private nameField As String
    
    Private passwordField As String
    
    ''' <summary>
    ''' skip_password, attach_message, delete_message, say_time, say_callerid and play_instructions
    ''' are strings, not Booleans, so whatever text is assigned is sent without conversion.
    ''' </summary>
    Private skip_passwordField As String
    
    Private emailField As String
    
    Private attach_messageField As String
    
    Private delete_messageField As String
    
    Private say_timeField As String
    
    ''' <summary>
    ''' Free text with no format enforced by this class.
    ''' </summary>
    Private timezoneField As String
    
    Private say_calleridField As String
    
    Private play_instructionsField As String
    
    Private languageField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property mailbox() As String
        Get
            ' Returned as stored; non-numeric text is not rejected here.
            Return Me.mailboxField
        End Get
        Set
            Me.mailboxField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property skip_password() As String
        Get
            Return Me.skip_passwordField
        End Get
        Set
            Me.skip_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property attach_message() As String
        Get
            Return Me.attach_messageField
        End Get
        Set
            Me.attach_messageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property delete_message() As String
        Get
            Return Me.delete_messageField
        End Get
        Set
            Me.delete_messageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property say_time() As String
        Get
            Return Me.say_timeField
        End Get
        Set
            Me.say_timeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property timezone() As String
        Get
            Return Me.timezoneField
        End Get
        Set
            Me.timezoneField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property say_callerid() As String
        Get
            Return Me.say_calleridField
        End Get
        Set
            Me.say_calleridField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property play_instructions() As String
        Get
            Return Me.play_instructionsField
        End Get
        Set
            Me.play_instructionsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property language() As String
        Get
            Return Me.languageField
        End Get
        Set
            Me.languageField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class setTimeConditionsInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Plain string with no integer DataType, unlike the integer-tagged fields in other classes.
    ''' </summary>
    Private timeconditionField As String
    
    Private nameField As String
    
    Private routing_matchField As String
    
    Private routing_nomatchField As String
    
    ''' <summary>
    ''' The start and end times are four separate strings. For example, a window from 8:30 to 17:00
    ''' would be sent as "8", "30", "17" and "0", with no range check in this class.
    ''' </summary>
    Private starthourField As String
    
    Private startminuteField As String
    
    Private endhourField As String
    
    Private endminuteField As String
    
    ''' <summary>
    ''' The weekday bounds are also strings, and nothing here checks that the start comes before the
    ''' end.
    ''' </summary>
    Private weekdaystartField As String
    
    Private weekdayendField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property timecondition() As String
        Get
            Return Me.timeconditionField
        End Get
        Set
            Me.timeconditionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property routing_match() As String
        Get
            Return Me.routing_matchField
        End Get
        Set
            Me.routing_matchField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property routing_nomatch() As String
        Get
            Return Me.routing_nomatchField
        End Get
        Set
            Me.routing_nomatchField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property starthour() As String
        Get
            ' Returned unchanged; no range check or conversion to a number happens.
            Return Me.starthourField
        End Get
        Set
            Me.starthourField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property startminute() As String
        Get
            Return Me.startminuteField
        End Get
        Set
            Me.startminuteField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property endhour() As String
        Get
            Return Me.endhourField
        End Get
        Set
            Me.endhourField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property endminute() As String
        Get
            Return Me.endminuteField
        End Get
        Set
            Me.endminuteField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property weekdaystart() As String
        Get
            ' Returned unchanged, like the other time fields.
            Return Me.weekdaystartField
        End Get
        Set
            Me.weekdaystartField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property weekdayend() As String
        Get
            Return Me.weekdayendField
        End Get
        Set
            Me.weekdayendField = value
        End Set
    End Property
End Class
