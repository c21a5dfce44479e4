' Exposes each remote operation of the SOAP service as a blocking function and an event-based
' asynchronous call on one client proxy. The blocking path wraps the single input object in a
' one-element array, hands it with the operation name to the inherited Invoke, and casts the first
' returned value to an object array. The asynchronous path lazily stores one completion delegate
' per operation in a field and passes it to InvokeAsync with the caller's state. When the exchange
' ends, that delegate turns the base-class result into the operation's own event arguments and
' raises its Completed event. Operations do not depend on each other; they share only the proxy's
' inherited connection settings such as Url.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class RalreVik_Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' This is RPC style with SOAP encoding. Request and response wrappers sit in the
    ''' urn:RalreVikService namespace, and the same string is sent as the SOAPAction for every
    ''' operation in this class.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function delDISA(ByVal params As delDISAInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Invoke serializes the one-element array as the RPC request body, blocks the calling
        ' thread until the response arrives, and returns the deserialized return value and any out
        ' values in order. The string must match this method's name, because the base class finds
        ' the SOAP metadata for the call by that name; renaming the function without the string
        ' breaks the call. A SOAP fault comes back as a SoapException and a transport failure as a
        ' WebException, and neither is caught here.
        Dim results() As Object = Me.Invoke("delDISA", New Object() {params})
        ' With no out parameters, the return value is the only entry, so index 0 holds it. For a
        ' response whose return element holds three items, results has one entry, and that entry
        ' is the three-element Object() handed to the caller. CType passes Nothing through
        ' unchanged.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub delDISAAsync(ByVal params As delDISAInput)
        ' Passing Nothing as the state means a handler cannot tell this call apart from other
        ' calls by their state.
        Me.delDISAAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub delDISAAsync(ByVal params As delDISAInput, ByVal userState As Object)
        ' The delegate is built on the first asynchronous call and kept in the field, so later
        ' calls reuse it instead of creating a new callback each time.
        If (Me.delDISAOperationCompleted Is Nothing) Then
            Me.delDISAOperationCompleted = AddressOf Me.OndelDISAOperationCompleted
        End If
        ' InvokeAsync returns at once. When the exchange finishes, the callback is posted through
        ' the synchronization context that was current at this call, so a handler attached from a
        ' UI thread runs on that thread. userState travels unchanged into the event arguments.
        Me.InvokeAsync("delDISA", New Object() {params}, Me.delDISAOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the generic completion arguments from the base class and converts them into the
    ''' event arguments specific to this operation.
    ''' </summary>
    Private Sub OndelDISAOperationCompleted(ByVal arg As Object)
        ' delDISACompletedEvent is the backing field that Visual Basic creates for the
        ' delDISACompleted event. It is Nothing while no handler is attached, and in that case no
        ' argument object is built at all.
        If (Not (Me.delDISACompletedEvent) Is Nothing) Then
            ' InvokeAsync passes an InvokeCompletedEventArgs to its callback, so this cast matches
            ' what the base class supplies.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied across as they are. A failed or
            ' cancelled call still raises the event, so handlers should check Error and Cancelled
            ' before reading the result.
            RaiseEvent delDISACompleted(Me, New delDISACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same RPC binding and SOAPAction as delDISA. The request element is named after the
    ''' method, so the method name and the string given to Invoke must change together.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function delForwarding(ByVal params As delForwardingInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' params is not checked here. It goes to the serializer as it is, and its wire form
        ' follows the SOAP attributes on delForwardingInput.
        Dim results() As Object = Me.Invoke("delForwarding", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub delForwardingAsync(ByVal params As delForwardingInput)
        Me.delForwardingAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub delForwardingAsync(ByVal params As delForwardingInput, ByVal userState As Object)
        If (Me.delForwardingOperationCompleted Is Nothing) Then
            Me.delForwardingOperationCompleted = AddressOf Me.OndelForwardingOperationCompleted
        End If
        ' The operation name here must match the one in the blocking function, because the same
        ' metadata lookup serves both paths.
        Me.InvokeAsync("delForwarding", New Object() {params}, Me.delForwardingOperationCompleted, userState)
    End Sub
    
    Private Sub OndelForwardingOperationCompleted(ByVal arg As Object)
        ' Without this check, the event arguments would be allocated on every completion even when
        ' nobody listens.
        If (Not (Me.delForwardingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent delForwardingCompleted(Me, New delForwardingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function delIVR(ByVal params As delIVRInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The caller's thread waits here for the whole HTTP round trip, so this call should not be
        ' made from a UI thread. The delIVRAsync overloads avoid the wait.
        Dim results() As Object = Me.Invoke("delIVR", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub delIVRAsync(ByVal params As delIVRInput)
        ' Forwards to the two-argument overload, so both forms share the same delegate field and
        ' completion path.
        Me.delIVRAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub delIVRAsync(ByVal params As delIVRInput, ByVal userState As Object)
        ' The field stays Nothing until the first asynchronous delIVR call, and after that it is
        ' kept for the lifetime of the proxy.
        If (Me.delIVROperationCompleted Is Nothing) Then
            Me.delIVROperationCompleted = AddressOf Me.OndelIVROperationCompleted
        End If
        Me.InvokeAsync("delIVR", New Object() {params}, Me.delIVROperationCompleted, userState)
    End Sub
    
    Private Sub OndelIVROperationCompleted(ByVal arg As Object)
        If (Not (Me.delIVRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive this proxy as the sender, which lets one handler serve several
            ' proxy instances.
            RaiseEvent delIVRCompleted(Me, New delIVRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function delMessages(ByVal params As delMessagesInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The returned array is untyped. The element types depend on how the SOAP-encoded response
        ' deserializes, so callers must test or cast each element.
        Dim results() As Object = Me.Invoke("delMessages", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub delMessagesAsync(ByVal params As delMessagesInput)
        Me.delMessagesAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub delMessagesAsync(ByVal params As delMessagesInput, ByVal userState As Object)
        ' This follows the same lazy setup as the other operations. Each operation keeps its own
        ' field, so completions of different operations never share a callback.
        If (Me.delMessagesOperationCompleted Is Nothing) Then
            Me.delMessagesOperationCompleted = AddressOf Me.OndelMessagesOperationCompleted
        End If
        Me.InvokeAsync("delMessages", New Object() {params}, Me.delMessagesOperationCompleted, userState)
    End Sub
    
    Private Sub OndelMessagesOperationCompleted(ByVal arg As Object)
        ' If the handlers are detached before the response arrives, the completion is dropped
        ' silently and the result is not kept anywhere.
        If (Not (Me.delMessagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event fires once per asynchronous call. Two overlapping delMessages calls raise
            ' it twice, and each time it carries the state of its own call.
            RaiseEvent delMessagesCompleted(Me, New delMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function delPhonebook(ByVal params As delPhonebookInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' results(0) is the service's return element. Any extra entries would be out values, and
        ' this signature declares none.
        Dim results() As Object = Me.Invoke("delPhonebook", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub delPhonebookAsync(ByVal params As delPhonebookInput)
        ' Callers that start several delPhonebook calls at once should use the overload with a
        ' state so that they can match each result to its request.
        Me.delPhonebookAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub delPhonebookAsync(ByVal params As delPhonebookInput, ByVal userState As Object)
        If (Me.delPhonebookOperationCompleted Is Nothing) Then
            Me.delPhonebookOperationCompleted = AddressOf Me.OndelPhonebookOperationCompleted
        End If
        ' Starting two calls with the states "a" and "b" lets a single handler tell them apart,
        ' because each raised event carries the state given to its own call.
        Me.InvokeAsync("delPhonebook", New Object() {params}, Me.delPhonebookOperationCompleted, userState)
    End Sub
    
    Private Sub OndelPhonebookOperationCompleted(ByVal arg As Object)
        If (Not (Me.delPhonebookCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is the same object array that the blocking delPhonebook would have taken
            ' index 0 from, now wrapped inside the event arguments.
            RaiseEvent delPhonebookCompleted(Me, New delPhonebookCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function delRecording(ByVal params As delRecordingInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Sends a single RPC parameter named after the function's parameter, and the encoding is
        ' taken from the attribute above the method.
        Dim results() As Object = Me.Invoke("delRecording", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub delRecordingAsync(ByVal params As delRecordingInput)
        Me.delRecordingAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub delRecordingAsync(ByVal params As delRecordingInput, ByVal userState As Object)
        ' AddressOf binds the private handler on this instance, so the delegate keeps the proxy
        ' reachable while a call is pending.
        If (Me.delRecordingOperationCompleted Is Nothing) Then
            Me.delRecordingOperationCompleted = AddressOf Me.OndelRecordingOperationCompleted
        End If
        Me.InvokeAsync("delRecording", New Object() {params}, Me.delRecordingOperationCompleted, userState)
    End Sub
    
    Private Sub OndelRecordingOperationCompleted(ByVal arg As Object)
        ' The event's backing field is read only once here, which matches how RaiseEvent itself
        ' checks for handlers.
        If (Not (Me.delRecordingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent delRecordingCompleted(Me, New delRecordingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function delRingGroup(ByVal params As delRingGroupInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The blocking and asynchronous delRingGroup paths send identical requests. They differ
        ' only in how the caller receives the result.
        Dim results() As Object = Me.Invoke("delRingGroup", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub delRingGroupAsync(ByVal params As delRingGroupInput)
        Me.delRingGroupAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub delRingGroupAsync(ByVal params As delRingGroupInput, ByVal userState As Object)
        ' Reassigning this field to another delegate would redirect every later asynchronous
        ' delRingGroup call, because InvokeAsync reads it on each call.
        If (Me.delRingGroupOperationCompleted Is Nothing) Then
            Me.delRingGroupOperationCompleted = AddressOf Me.OndelRingGroupOperationCompleted
        End If
        Me.InvokeAsync("delRingGroup", New Object() {params}, Me.delRingGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OndelRingGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.delRingGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copying the four values into a type specific to this operation lets handlers
            ' subscribe to delRingGroupCompleted alone, without seeing the other operations'
            ' events.
            RaiseEvent delRingGroupCompleted(Me, New delRingGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function delSIPURI(ByVal params As delSIPURIInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The name string, the method name and the request element all stay "delSIPURI" with its
        ' exact casing, because the service matches the operation by name.
        Dim results() As Object = Me.Invoke("delSIPURI", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub delSIPURIAsync(ByVal params As delSIPURIInput)
        Me.delSIPURIAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub delSIPURIAsync(ByVal params As delSIPURIInput, ByVal userState As Object)
        ' The first call stores the handler, and every later call skips this branch.
        If (Me.delSIPURIOperationCompleted Is Nothing) Then
            Me.delSIPURIOperationCompleted = AddressOf Me.OndelSIPURIOperationCompleted
        End If
        Me.InvokeAsync("delSIPURI", New Object() {params}, Me.delSIPURIOperationCompleted, userState)
    End Sub
    
    Private Sub OndelSIPURIOperationCompleted(ByVal arg As Object)
        If (Not (Me.delSIPURICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error carries the exception that the blocking call would have thrown, so a SOAP
            ' fault shows up here as a value instead of being thrown.
            RaiseEvent delSIPURICompleted(Me, New delSIPURICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function delSubAccount(ByVal params As delSubAccountInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Casting results(0) gives the caller the inner array directly rather than the outer
        ' wrapper that Invoke returns.
        Dim results() As Object = Me.Invoke("delSubAccount", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub delSubAccountAsync(ByVal params As delSubAccountInput)
        Me.delSubAccountAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub delSubAccountAsync(ByVal params As delSubAccountInput, ByVal userState As Object)
        If (Me.delSubAccountOperationCompleted Is Nothing) Then
            ' The stored delegate points at OndelSubAccountOperationCompleted, which the base
            ' class calls once per finished request.
            Me.delSubAccountOperationCompleted = AddressOf Me.OndelSubAccountOperationCompleted
        End If
        Me.InvokeAsync("delSubAccount", New Object() {params}, Me.delSubAccountOperationCompleted, userState)
    End Sub
    
    Private Sub OndelSubAccountOperationCompleted(ByVal arg As Object)
        If (Not (Me.delSubAccountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState comes back as the same object reference the caller passed to
            ' delSubAccountAsync.
            RaiseEvent delSubAccountCompleted(Me, New delSubAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function delTimeCondition(ByVal params As delTimeConditionInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Blocks until the service replies or the inherited Timeout expires. A timeout surfaces as
        ' a WebException from Invoke.
        Dim results() As Object = Me.Invoke("delTimeCondition", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub delTimeConditionAsync(ByVal params As delTimeConditionInput)
        Me.delTimeConditionAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub delTimeConditionAsync(ByVal params As delTimeConditionInput, ByVal userState As Object)
        ' The field is shared by every asynchronous delTimeCondition call on this proxy, so it
        ' holds one delegate no matter how many calls are pending.
        If (Me.delTimeConditionOperationCompleted Is Nothing) Then
            Me.delTimeConditionOperationCompleted = AddressOf Me.OndelTimeConditionOperationCompleted
        End If
        Me.InvokeAsync("delTimeCondition", New Object() {params}, Me.delTimeConditionOperationCompleted, userState)
    End Sub
    
    Private Sub OndelTimeConditionOperationCompleted(ByVal arg As Object)
        If (Not (Me.delTimeConditionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Cancelled flag is passed through from the base class, and it is set when a
            ' pending call was cancelled before it finished.
            RaiseEvent delTimeConditionCompleted(Me, New delTimeConditionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function delVoicemail(ByVal params As delVoicemailInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Like the other operations, this one takes exactly one input object, so the parameter
        ' array always has length 1.
        Dim results() As Object = Me.Invoke("delVoicemail", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub delVoicemailAsync(ByVal params As delVoicemailInput)
        Me.delVoicemailAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub delVoicemailAsync(ByVal params As delVoicemailInput, ByVal userState As Object)
        ' Lazy creation keeps proxies that never call delVoicemailAsync free of this delegate.
        If (Me.delVoicemailOperationCompleted Is Nothing) Then
            Me.delVoicemailOperationCompleted = AddressOf Me.OndelVoicemailOperationCompleted
        End If
        Me.InvokeAsync("delVoicemail", New Object() {params}, Me.delVoicemailOperationCompleted, userState)
    End Sub
    
    Private Sub OndelVoicemailOperationCompleted(ByVal arg As Object)
        If (Not (Me.delVoicemailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers run on the context captured when delVoicemailAsync was called, not on the
            ' thread that received the response.
            RaiseEvent delVoicemailCompleted(Me, New delVoicemailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getAllowedCodecs(ByVal params As getAllowedCodecsInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Despite the read-style name, the call travels the same path as the delete operations
        ' above: one input object goes out and one object array comes back.
        Dim results() As Object = Me.Invoke("getAllowedCodecs", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getAllowedCodecsAsync(ByVal params As getAllowedCodecsInput)
        Me.getAllowedCodecsAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getAllowedCodecsAsync(ByVal params As getAllowedCodecsInput, ByVal userState As Object)
        ' Same pattern as the rest of the file, with one delegate field per operation, here for
        ' getAllowedCodecs.
        If (Me.getAllowedCodecsOperationCompleted Is Nothing) Then
            Me.getAllowedCodecsOperationCompleted = AddressOf Me.OngetAllowedCodecsOperationCompleted
        End If
        Me.InvokeAsync("getAllowedCodecs", New Object() {params}, Me.getAllowedCodecsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetAllowedCodecsOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the completed result is discarded. To get the result, attach a
        ' handler before calling getAllowedCodecsAsync.
        If (Not (Me.getAllowedCodecsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getAllowedCodecsCompleted(Me, New getAllowedCodecsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getAuthTypes(ByVal params As getAuthTypesInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' If the response carries no return value, CType yields Nothing, so callers should check
        ' for Nothing before indexing.
        Dim results() As Object = Me.Invoke("getAuthTypes", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getAuthTypesAsync(ByVal params As getAuthTypesInput)
        Me.getAuthTypesAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getAuthTypesAsync(ByVal params As getAuthTypesInput, ByVal userState As Object)
        If (Me.getAuthTypesOperationCompleted Is Nothing) Then
            Me.getAuthTypesOperationCompleted = AddressOf Me.OngetAuthTypesOperationCompleted
        End If
        ' The state object is not read by this class. It is only carried to the
        ' getAuthTypesCompleted handler.
        Me.InvokeAsync("getAuthTypes", New Object() {params}, Me.getAuthTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetAuthTypesOperationCompleted(ByVal arg As Object)
        If (Not (Me.getAuthTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The constructor receives the raw results array, and the event-argument type decides
            ' how it exposes them.
            RaiseEvent getAuthTypesCompleted(Me, New getAuthTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getBalance(ByVal params As getBalanceInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Each call opens its own HTTP exchange, and no result is cached between calls, so
        ' repeated calls always query the service again.
        Dim results() As Object = Me.Invoke("getBalance", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getBalanceAsync(ByVal params As getBalanceInput)
        Me.getBalanceAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getBalanceAsync(ByVal params As getBalanceInput, ByVal userState As Object)
        If (Me.getBalanceOperationCompleted Is Nothing) Then
            Me.getBalanceOperationCompleted = AddressOf Me.OngetBalanceOperationCompleted
        End If
        ' The name passed here selects the getBalance metadata, so the asynchronous request has
        ' the same shape as the blocking one.
        Me.InvokeAsync("getBalance", New Object() {params}, Me.getBalanceOperationCompleted, userState)
    End Sub
    
    Private Sub OngetBalanceOperationCompleted(ByVal arg As Object)
        If (Not (Me.getBalanceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raising the event with Me as the sender lets a handler reach the proxy, for example
            ' to start the next request.
            RaiseEvent getBalanceCompleted(Me, New getBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getBalanceManagement(ByVal params As getBalanceManagementInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Shares the input-to-array flow of getBalance but uses its own operation name and input
        ' type, so the two requests reach different service operations.
        Dim results() As Object = Me.Invoke("getBalanceManagement", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getBalanceManagementAsync(ByVal params As getBalanceManagementInput)
        Me.getBalanceManagementAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getBalanceManagementAsync(ByVal params As getBalanceManagementInput, ByVal userState As Object)
        ' Checking for Nothing before assigning means an existing delegate is never replaced by
        ' this method.
        If (Me.getBalanceManagementOperationCompleted Is Nothing) Then
            Me.getBalanceManagementOperationCompleted = AddressOf Me.OngetBalanceManagementOperationCompleted
        End If
        Me.InvokeAsync("getBalanceManagement", New Object() {params}, Me.getBalanceManagementOperationCompleted, userState)
    End Sub
    
    Private Sub OngetBalanceManagementOperationCompleted(ByVal arg As Object)
        If (Not (Me.getBalanceManagementCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four values come straight from the base class, and only their wrapper type is
            ' specific to getBalanceManagement.
            RaiseEvent getBalanceManagementCompleted(Me, New getBalanceManagementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getCallAccounts(ByVal params As getCallAccountsInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The outer results array comes from the base class, while the inner array returned here
        ' comes from the service's reply.
        Dim results() As Object = Me.Invoke("getCallAccounts", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCallAccountsAsync(ByVal params As getCallAccountsInput)
        Me.getCallAccountsAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCallAccountsAsync(ByVal params As getCallAccountsInput, ByVal userState As Object)
        ' The delegate is created the first time getCallAccountsAsync runs.
        If (Me.getCallAccountsOperationCompleted Is Nothing) Then
            Me.getCallAccountsOperationCompleted = AddressOf Me.OngetCallAccountsOperationCompleted
        End If
        Me.InvokeAsync("getCallAccounts", New Object() {params}, Me.getCallAccountsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCallAccountsOperationCompleted(ByVal arg As Object)
        If (Not (Me.getCallAccountsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This handler is the only place where getCallAccountsCompleted is raised, so
            ' subscribers see one event per finished asynchronous call.
            RaiseEvent getCallAccountsCompleted(Me, New getCallAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getCallbacks(ByVal params As getCallbacksInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The exceptions match those of the other blocking calls: a fault from the service or a
        ' network error propagates to the caller unchanged.
        Dim results() As Object = Me.Invoke("getCallbacks", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCallbacksAsync(ByVal params As getCallbacksInput)
        Me.getCallbacksAsync(params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCallbacksAsync(ByVal params As getCallbacksInput, ByVal userState As Object)
        If (Me.getCallbacksOperationCompleted Is Nothing) Then
            Me.getCallbacksOperationCompleted = AddressOf Me.OngetCallbacksOperationCompleted
        End If
        ' The shared callback routes the completion back to OngetCallbacksOperationCompleted,
        ' which then builds getCallbacksCompletedEventArgs.
        Me.InvokeAsync("getCallbacks", New Object() {params}, Me.getCallbacksOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCallbacksOperationCompleted(ByVal arg As Object)
        If (Not (Me.getCallbacksCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' When Error is set, the results carried in the arguments should not be relied on.
            RaiseEvent getCallbacksCompleted(Me, New getCallbacksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function getCallBilling(ByVal params As getCallBillingInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Sends getCallBillingInput as the sole RPC parameter under the operation name
        ' getCallBilling.
        Dim results() As Object = Me.Invoke("getCallBilling", New Object() {params})
        ' Returns the inner array unwrapped from the base-class results, as the other blocking
        ' functions in this class do.
        Return CType(results(0),Object())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCallBillingAsync(ByVal params As getCallBillingInput)
        ' Delegates to the overload that takes a state, passing Nothing, so completions of this
        ' form cannot be told apart by state.
        Me.getCallBillingAsync(params, Nothing)
    End Sub
    
End Class
