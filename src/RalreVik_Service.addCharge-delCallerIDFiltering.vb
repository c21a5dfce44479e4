' Wraps eight operations of a remote SOAP service, and each one is offered three ways. A blocking
' method sends the params object through the inherited Invoke and returns the reply's first
' element as an object array. An async pair starts the same request through InvokeAsync. A private
' completion method turns the framework callback into a typed Completed event. Each async method
' creates its completion delegate on first use, stores it in a field and reuses it afterwards. The
' operation name string must match the proxy method's own name, because the base class uses that
' name to find the method's SOAP attributes.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class RalreVik_Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Declaring these as events makes VB create a hidden backing field for each one, named after
    ''' the event with the suffix Event. The completion methods below test that field for Nothing to
    ''' see whether any handler is attached.
    ''' </summary>
    Public Event orderDIDInternationalGeographicCompleted As orderDIDInternationalGeographicCompletedEventHandler
    
    Public Event orderDIDInternationalNationalCompleted As orderDIDInternationalNationalCompletedEventHandler
    
    Public Event orderDIDInternationalTollFreeCompleted As orderDIDInternationalTollFreeCompletedEventHandler
    
    Public Event orderDIDVirtualCompleted As orderDIDVirtualCompletedEventHandler
    
    Public Event orderTollFreeCompleted As orderTollFreeCompletedEventHandler
    
    Public Event orderVanityCompleted As orderVanityCompletedEventHandler
    
    Public Event searchDIDsCANCompleted As searchDIDsCANCompletedEventHandler
    
    Public Event searchDIDsUSACompleted As searchDIDsUSACompletedEventHandler
    
    Public Event searchTollFreeCanUSCompleted As searchTollFreeCanUSCompletedEventHandler
    
    Public Event searchTollFreeUSACompleted As searchTollFreeUSACompletedEventHandler
    
    Public Event searchVanityCompleted As searchVanityCompletedEventHandler
    
    Public Event setCallbackCompleted As setCallbackCompletedEventHandler
    
    Public Event setCallerIDFilteringCompleted As setCallerIDFilteringCompletedEventHandler
    
    Public Event setClientCompleted As setClientCompletedEventHandler
    
    Public Event setDIDInfoCompleted As setDIDInfoCompletedEventHandler
    
    Public Event setDIDPOPCompleted As setDIDPOPCompletedEventHandler
    
    Public Event setDIDRoutingCompleted As setDIDRoutingCompletedEventHandler
    
    ''' <summary>
    ''' This uses RPC-style SOAP. The request and response wrappers must be in the
    ''' urn:RalreVikService namespace, and the result element must be named "return", or the
    ''' response will not deserialize.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function addCharge(ByVal params As addChargeInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Invoke serializes params as the single RPC argument, posts the request and blocks until
        ' the reply arrives. It returns the decoded out values in order, so element 0 is the
        ' "return" part. A SOAP fault or transport error is thrown from here and is not caught in
        ' this method.
        Dim results() As Object = Me.Invoke("addCharge", New Object() {params})
        ' CType throws InvalidCastException when element 0 is not an object array. A Nothing
        ' return passes through as Nothing, so callers must check for it before indexing.
        Return CType(results(0),Object())
    End Function
    
    ''' <summary>
    ''' With Nothing as userState, handlers receive Nothing as UserState and cannot tell apart two
    ''' pending addCharge calls.
    ''' </summary>
    Public Overloads Sub addChargeAsync(ByVal params As addChargeInput)
        Me.addChargeAsync(params, Nothing)
    End Sub
    
    Public Overloads Sub addChargeAsync(ByVal params As addChargeInput, ByVal userState As Object)
        ' The delegate is built once and cached, so every later call passes the same target to
        ' InvokeAsync instead of allocating a new one.
        If (Me.addChargeOperationCompleted Is Nothing) Then
            Me.addChargeOperationCompleted = AddressOf Me.OnaddChargeOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply or an error arrives, the framework invokes
        ' the cached delegate through the synchronization context captured at this call, so a
        ' handler started from a UI thread runs back on that thread.
        Me.InvokeAsync("addCharge", New Object() {params}, Me.addChargeOperationCompleted, userState)
    End Sub
    
    Private Sub OnaddChargeOperationCompleted(ByVal arg As Object)
        ' If no handler is attached when the call finishes, the outcome is dropped silently, and
        ' that includes any error.
        If (Not (Me.addChargeCompletedEvent) Is Nothing) Then
            ' The framework always hands this callback an InvokeCompletedEventArgs, which is why
            ' the direct cast is used rather than a type test.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is the same array the blocking Invoke would have produced. The typed event
            ' args let handlers read element 0 without repeating the cast from the synchronous
            ' path.
            RaiseEvent addChargeCompleted(Me, New addChargeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function addPayment(ByVal params As addPaymentInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Like every operation here, the request carries exactly one part built from params. A
        ' Nothing params is serialized as a nil or absent argument rather than rejected on the
        ' client.
        Dim results() As Object = Me.Invoke("addPayment", New Object() {params})
        ' For example, a reply whose "return" holds three items arrives as results(0) with a
        ' length of 3. Any further out values would sit at results(1) onward and are ignored.
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub addPaymentAsync(ByVal params As addPaymentInput)
        Me.addPaymentAsync(params, Nothing)
    End Sub
    
    Public Overloads Sub addPaymentAsync(ByVal params As addPaymentInput, ByVal userState As Object)
        ' Only the first call creates the delegate. The field is not locked, so two threads
        ' starting their first addPayment together may each assign one, and either delegate works.
        If (Me.addPaymentOperationCompleted Is Nothing) Then
            Me.addPaymentOperationCompleted = AddressOf Me.OnaddPaymentOperationCompleted
        End If
        ' The userState object travels unchanged to the completion method and ends up as UserState
        ' on the event args. That makes it the only way to link a raised event back to the call
        ' that started it.
        Me.InvokeAsync("addPayment", New Object() {params}, Me.addPaymentOperationCompleted, userState)
    End Sub
    
    Private Sub OnaddPaymentOperationCompleted(ByVal arg As Object)
        ' Handlers are checked at completion time, not at start time. A handler attached after
        ' addPaymentAsync but before the reply still receives the event.
        If (Not (Me.addPaymentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent addPaymentCompleted(Me, New addPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function cancelDID(ByVal params As cancelDIDInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The literal "cancelDID" has to stay identical to this method's name. Renaming one
        ' without the other makes Invoke fail to find the method metadata.
        Dim results() As Object = Me.Invoke("cancelDID", New Object() {params})
        ' Results of the blocking and the async forms have the same shape, so code that switches
        ' between them can reuse the same unpacking.
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub cancelDIDAsync(ByVal params As cancelDIDInput)
        Me.cancelDIDAsync(params, Nothing)
    End Sub
    
    Public Overloads Sub cancelDIDAsync(ByVal params As cancelDIDInput, ByVal userState As Object)
        If (Me.cancelDIDOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so the cached delegate keeps the proxy alive for
            ' as long as a request is outstanding.
            Me.cancelDIDOperationCompleted = AddressOf Me.OncancelDIDOperationCompleted
        End If
        Me.InvokeAsync("cancelDID", New Object() {params}, Me.cancelDIDOperationCompleted, userState)
    End Sub
    
    Private Sub OncancelDIDOperationCompleted(ByVal arg As Object)
        ' Cancelled and Error are passed through unchanged, and handlers should check them before
        ' reading the result.
        If (Not (Me.cancelDIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent cancelDIDCompleted(Me, New cancelDIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function connectDID(ByVal params As connectDIDInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The request is sent to the Url configured on this proxy instance at the moment of the
        ' call. Changing Url between calls redirects later requests only.
        Dim results() As Object = Me.Invoke("connectDID", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub connectDIDAsync(ByVal params As connectDIDInput)
        Me.connectDIDAsync(params, Nothing)
    End Sub
    
    Public Overloads Sub connectDIDAsync(ByVal params As connectDIDInput, ByVal userState As Object)
        If (Me.connectDIDOperationCompleted Is Nothing) Then
            ' Each operation keeps its own delegate field, so caching for connectDID does not
            ' interact with the other operations.
            Me.connectDIDOperationCompleted = AddressOf Me.OnconnectDIDOperationCompleted
        End If
        Me.InvokeAsync("connectDID", New Object() {params}, Me.connectDIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnconnectDIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.connectDIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised with Me as sender, so a handler shared by several proxy
            ' instances can tell which one completed.
            RaiseEvent connectDIDCompleted(Me, New connectDIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function createSubAccount(ByVal params As createSubAccountInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Like the other blocking methods, this holds the calling thread for the full network
        ' round trip. From a UI thread, prefer createSubAccountAsync.
        Dim results() As Object = Me.Invoke("createSubAccount", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub createSubAccountAsync(ByVal params As createSubAccountInput)
        Me.createSubAccountAsync(params, Nothing)
    End Sub
    
    Public Overloads Sub createSubAccountAsync(ByVal params As createSubAccountInput, ByVal userState As Object)
        If (Me.createSubAccountOperationCompleted Is Nothing) Then
            Me.createSubAccountOperationCompleted = AddressOf Me.OncreateSubAccountOperationCompleted
        End If
        ' Several createSubAccount requests may be outstanding at once on the same proxy. Distinct
        ' userState values are what keep their completions apart.
        Me.InvokeAsync("createSubAccount", New Object() {params}, Me.createSubAccountOperationCompleted, userState)
    End Sub
    
    Private Sub OncreateSubAccountOperationCompleted(ByVal arg As Object)
        ' With no handler attached, a failed createSubAccount request leaves no trace on the
        ' client.
        If (Not (Me.createSubAccountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent createSubAccountCompleted(Me, New createSubAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function createVoicemail(ByVal params As createVoicemailInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The response is decoded with SOAP encoding rules because of the RPC attribute. Element
        ' types inside the returned array depend on the xsi types the server sends.
        Dim results() As Object = Me.Invoke("createVoicemail", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub createVoicemailAsync(ByVal params As createVoicemailInput)
        Me.createVoicemailAsync(params, Nothing)
    End Sub
    
    Public Overloads Sub createVoicemailAsync(ByVal params As createVoicemailInput, ByVal userState As Object)
        If (Me.createVoicemailOperationCompleted Is Nothing) Then
            Me.createVoicemailOperationCompleted = AddressOf Me.OncreateVoicemailOperationCompleted
        End If
        ' The params object is captured into a new one-element array here. Changing params after
        ' this call may still affect what gets serialized if the request has not yet been written.
        Me.InvokeAsync("createVoicemail", New Object() {params}, Me.createVoicemailOperationCompleted, userState)
    End Sub
    
    Private Sub OncreateVoicemailOperationCompleted(ByVal arg As Object)
        If (Not (Me.createVoicemailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raising the event runs every attached handler in turn on the completion thread. An
            ' exception thrown by a handler is not caught in this method.
            RaiseEvent createVoicemailCompleted(Me, New createVoicemailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function delCallback(ByVal params As delCallbackInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The array literal fixes the argument count at one, matching the single params part the
        ' SOAP attribute expects.
        Dim results() As Object = Me.Invoke("delCallback", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub delCallbackAsync(ByVal params As delCallbackInput)
        Me.delCallbackAsync(params, Nothing)
    End Sub
    
    Public Overloads Sub delCallbackAsync(ByVal params As delCallbackInput, ByVal userState As Object)
        If (Me.delCallbackOperationCompleted Is Nothing) Then
            ' The cache is checked on every call, so setting the field back to Nothing would only
            ' cost a new delegate, not break the call.
            Me.delCallbackOperationCompleted = AddressOf Me.OndelCallbackOperationCompleted
        End If
        Me.InvokeAsync("delCallback", New Object() {params}, Me.delCallbackOperationCompleted, userState)
    End Sub
    
    Private Sub OndelCallbackOperationCompleted(ByVal arg As Object)
        If (Not (Me.delCallbackCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new delCallbackCompletedEventArgs is built per completion. Handlers can keep it
            ' without it being reused by later calls.
            RaiseEvent delCallbackCompleted(Me, New delCallbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function delCallerIDFiltering(ByVal params As delCallerIDFilteringInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' delCallerIDFiltering follows the same request shape as the other operations, with the
        ' params object as its only argument.
        Dim results() As Object = Me.Invoke("delCallerIDFiltering", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub delCallerIDFilteringAsync(ByVal params As delCallerIDFilteringInput)
        Me.delCallerIDFilteringAsync(params, Nothing)
    End Sub
    
    Public Overloads Sub delCallerIDFilteringAsync(ByVal params As delCallerIDFilteringInput, ByVal userState As Object)
        ' The completion method bound here raises only delCallerIDFilteringCompleted and no other
        ' event, even though all the methods share the same code shape.
        If (Me.delCallerIDFilteringOperationCompleted Is Nothing) Then
            Me.delCallerIDFilteringOperationCompleted = AddressOf Me.OndelCallerIDFilteringOperationCompleted
        End If
        Me.InvokeAsync("delCallerIDFiltering", New Object() {params}, Me.delCallerIDFilteringOperationCompleted, userState)
    End Sub
    
    Private Sub OndelCallerIDFilteringOperationCompleted(ByVal arg As Object)
        If (Not (Me.delCallerIDFilteringCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This is the last step of the async path: InvokeAsync, then the cached delegate, then
            ' this method, then the handlers attached to delCallerIDFilteringCompleted.
            RaiseEvent delCallerIDFilteringCompleted(Me, New delCallerIDFilteringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
