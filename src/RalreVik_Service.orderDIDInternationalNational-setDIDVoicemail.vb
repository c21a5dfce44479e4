' Client-side calls to the SOAP operations of the RalreVik service, one set per operation: the
' order, search and set operations. Each operation has a blocking function that passes its single
' params object to the base class Invoke and returns the first result as an Object array. Each
' operation also has a pair of async overloads that route through InvokeAsync. For the async path,
' each operation has a completion delegate field that is filled on first use. The base class calls
' that delegate when the reply arrives, and it raises the matching Completed event with an
' operation-specific event args object.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class RalreVik_Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback for the orderDIDInternationalGeographic async call. The base class hands
    ''' over the outcome typed as Object, and this method treats it as InvokeCompletedEventArgs.
    ''' </summary>
    Private Sub OnorderDIDInternationalGeographicOperationCompleted(ByVal arg As Object)
        ' The XxxCompletedEvent name is the backing field that VB creates for an event. When no
        ' handler is attached, the cast and the args allocation are skipped and the outcome is
        ' dropped.
        If (Not (Me.orderDIDInternationalGeographicCompletedEvent) Is Nothing) Then
            ' The CType relies on the base class passing InvokeCompletedEventArgs. Any other type
            ' would throw InvalidCastException inside the callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. An async fault or
            ' transport failure therefore reaches handlers through Error rather than being thrown
            ' at the caller.
            RaiseEvent orderDIDInternationalGeographicCompleted(Me, New orderDIDInternationalGeographicCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call for orderDIDInternationalNational. It uses RPC style with SOAP encoding:
    ''' the request and response elements take the "urn:RalreVikService" namespace from this
    ''' attribute, and the single params object becomes the only message part.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function orderDIDInternationalNational(ByVal params As orderDIDInternationalNationalInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' Invoke looks up the proxy method by this exact string to read its SOAP metadata, so the
        ' string must stay equal to the function name. The call blocks until a reply arrives or
        ' the Timeout set on the client elapses.
        Dim results() As Object = Me.Invoke("orderDIDInternationalNational", New Object() {params})
        ' results(0) holds the part named "return". A nil return casts to Nothing, but a non-array
        ' value throws InvalidCastException, so callers must handle both cases.
        Return CType(results(0),Object())
    End Function
    
    ''' <summary>
    ''' The overload without userState passes Nothing. Completions from several concurrent calls
    ''' then cannot be told apart in a shared handler.
    ''' </summary>
    Public Overloads Sub orderDIDInternationalNationalAsync(ByVal params As orderDIDInternationalNationalInput)
        Me.orderDIDInternationalNationalAsync(params, Nothing)
    End Sub
    
    Public Overloads Sub orderDIDInternationalNationalAsync(ByVal params As orderDIDInternationalNationalInput, ByVal userState As Object)
        ' The completion delegate is built the first time an async call is made, then kept in this
        ' field and reused by every later call.
        If (Me.orderDIDInternationalNationalOperationCompleted Is Nothing) Then
            Me.orderDIDInternationalNationalOperationCompleted = AddressOf Me.OnorderDIDInternationalNationalOperationCompleted
        End If
        ' This call returns at once. userState travels with the call and comes back in the event
        ' args. The base class CancelAsync(userState) uses the same object to abort this
        ' particular call.
        Me.InvokeAsync("orderDIDInternationalNational", New Object() {params}, Me.orderDIDInternationalNationalOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class posts this callback through the synchronization context captured when
    ''' InvokeAsync ran. In a UI application, handlers therefore run on the thread that started the
    ''' call.
    ''' </summary>
    Private Sub OnorderDIDInternationalNationalOperationCompleted(ByVal arg As Object)
        ' The handler check happens at completion time, not when the call starts. A handler
        ' attached after InvokeAsync, but before the reply arrives, still receives the result.
        If (Not (Me.orderDIDInternationalNationalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is True when the call was stopped through CancelAsync with its userState.
            ' In that case handlers should not rely on the result.
            RaiseEvent orderDIDInternationalNationalCompleted(Me, New orderDIDInternationalNationalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SOAPAction value here is the same urn that every operation in this file uses. The server
    ''' can only tell calls apart by the request element, which RPC style names after the method.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function orderDIDInternationalTollFree(ByVal params As orderDIDInternationalTollFreeInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' For a call orderDIDInternationalTollFree(p), the argument array is New Object(){p}, one
        ' element matching the one declared parameter. A parameter added to the signature must
        ' also be added here, in the same order.
        Dim results() As Object = Me.Invoke("orderDIDInternationalTollFree", New Object() {params})
        ' The return is typed Object(), so callers cast each element themselves. This file does
        ' not check the length or contents of the array.
        Return CType(results(0),Object())
    End Function
    
    ''' <summary>
    ''' This overload simply forwards to the two-argument form, so both overloads share one
    ''' completion path and one event.
    ''' </summary>
    Public Overloads Sub orderDIDInternationalTollFreeAsync(ByVal params As orderDIDInternationalTollFreeInput)
        Me.orderDIDInternationalTollFreeAsync(params, Nothing)
    End Sub
    
    Public Overloads Sub orderDIDInternationalTollFreeAsync(ByVal params As orderDIDInternationalTollFreeInput, ByVal userState As Object)
        ' The delegate field is per operation. Caching the TollFree delegate does not create the
        ' delegates for the other operations.
        If (Me.orderDIDInternationalTollFreeOperationCompleted Is Nothing) Then
            Me.orderDIDInternationalTollFreeOperationCompleted = AddressOf Me.OnorderDIDInternationalTollFreeOperationCompleted
        End If
        ' The operation name given to InvokeAsync must match the blocking function's name, as with
        ' Invoke, or the metadata lookup fails.
        Me.InvokeAsync("orderDIDInternationalTollFree", New Object() {params}, Me.orderDIDInternationalTollFreeOperationCompleted, userState)
    End Sub
    
    Private Sub OnorderDIDInternationalTollFreeOperationCompleted(ByVal arg As Object)
        ' A single Completed event serves every outstanding orderDIDInternationalTollFree call.
        ' Handlers therefore see each completion and can match them by UserState.
        If (Not (Me.orderDIDInternationalTollFreeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent orderDIDInternationalTollFreeCompleted(Me, New orderDIDInternationalTollFreeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' As with the operations above, this attribute fixes the request and response wrapper
    ''' namespaces, so the server must expect them under the urn shown.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function orderDIDVirtual(ByVal params As orderDIDVirtualInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' A params value of Nothing is not rejected here. It is placed in the array as the sole
        ' element and left to serialization.
        Dim results() As Object = Me.Invoke("orderDIDVirtual", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    ''' <summary>
    ''' Calling this form twice before the first reply finishes starts two independent requests.
    ''' Both replies raise orderDIDVirtualCompleted.
    ''' </summary>
    Public Overloads Sub orderDIDVirtualAsync(ByVal params As orderDIDVirtualInput)
        Me.orderDIDVirtualAsync(params, Nothing)
    End Sub
    
    Public Overloads Sub orderDIDVirtualAsync(ByVal params As orderDIDVirtualInput, ByVal userState As Object)
        ' Because the field is checked for Nothing, clearing it elsewhere would make the next
        ' async call rebuild the delegate rather than fail.
        If (Me.orderDIDVirtualOperationCompleted Is Nothing) Then
            Me.orderDIDVirtualOperationCompleted = AddressOf Me.OnorderDIDVirtualOperationCompleted
        End If
        ' No result is returned here. The outcome is only observable through
        ' orderDIDVirtualCompleted, so callers must attach a handler before relying on it.
        Me.InvokeAsync("orderDIDVirtual", New Object() {params}, Me.orderDIDVirtualOperationCompleted, userState)
    End Sub
    
    Private Sub OnorderDIDVirtualOperationCompleted(ByVal arg As Object)
        ' With no handler, the reply, including any Error it carries, is discarded without notice.
        If (Not (Me.orderDIDVirtualCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent orderDIDVirtualCompleted(Me, New orderDIDVirtualCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function orderTollFree(ByVal params As orderTollFreeInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' A server fault during the blocking call surfaces as an exception thrown from Invoke,
        ' before the cast below runs.
        Dim results() As Object = Me.Invoke("orderTollFree", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub orderTollFreeAsync(ByVal params As orderTollFreeInput)
        Me.orderTollFreeAsync(params, Nothing)
    End Sub
    
    Public Overloads Sub orderTollFreeAsync(ByVal params As orderTollFreeInput, ByVal userState As Object)
        ' The first orderTollFreeAsync call builds the delegate. Every later call, with or without
        ' userState, reuses it.
        If (Me.orderTollFreeOperationCompleted Is Nothing) Then
            Me.orderTollFreeOperationCompleted = AddressOf Me.OnorderTollFreeOperationCompleted
        End If
        Me.InvokeAsync("orderTollFree", New Object() {params}, Me.orderTollFreeOperationCompleted, userState)
    End Sub
    
    Private Sub OnorderTollFreeOperationCompleted(ByVal arg As Object)
        ' The CompletedEventArgs type is specific to the operation. A handler for
        ' orderTollFreeCompleted receives orderTollFreeCompletedEventArgs, not the general base
        ' args.
        If (Not (Me.orderTollFreeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent orderTollFreeCompleted(Me, New orderTollFreeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SoapElement "return" attribute on the result names the response part that Invoke
    ''' deserializes into results(0).
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function orderVanity(ByVal params As orderVanityInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        Dim results() As Object = Me.Invoke("orderVanity", New Object() {params})
        ' For example, a reply that carries an array of two items yields a two-element Object()
        ' here. A nil reply yields Nothing, not an empty array.
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub orderVanityAsync(ByVal params As orderVanityInput)
        Me.orderVanityAsync(params, Nothing)
    End Sub
    
    Public Overloads Sub orderVanityAsync(ByVal params As orderVanityInput, ByVal userState As Object)
        ' The delegate points at OnorderVanityOperationCompleted on this same instance.
        ' Completions therefore raise events on the client that started the call.
        If (Me.orderVanityOperationCompleted Is Nothing) Then
            Me.orderVanityOperationCompleted = AddressOf Me.OnorderVanityOperationCompleted
        End If
        Me.InvokeAsync("orderVanity", New Object() {params}, Me.orderVanityOperationCompleted, userState)
    End Sub
    
    Private Sub OnorderVanityOperationCompleted(ByVal arg As Object)
        ' The vanity handler follows the same rule as the others: nothing is built or raised
        ' unless orderVanityCompleted has at least one subscriber.
        If (Not (Me.orderVanityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent orderVanityCompleted(Me, New orderVanityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This is the first search operation in the file. It uses the same wire shape as the order
    ''' calls: one input object sent, one "return" part received.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function searchDIDsCAN(ByVal params As searchDIDsCANInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        Dim results() As Object = Me.Invoke("searchDIDsCAN", New Object() {params})
        ' Because the result is a loose Object array, the shape of the search hits is not checked
        ' at compile time. Option Strict Off lets callers use late binding on the elements.
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub searchDIDsCANAsync(ByVal params As searchDIDsCANInput)
        Me.searchDIDsCANAsync(params, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState can be any object, such as a request id. It is returned untouched in
    ''' searchDIDsCANCompletedEventArgs.UserState.
    ''' </summary>
    Public Overloads Sub searchDIDsCANAsync(ByVal params As searchDIDsCANInput, ByVal userState As Object)
        If (Me.searchDIDsCANOperationCompleted Is Nothing) Then
            Me.searchDIDsCANOperationCompleted = AddressOf Me.OnsearchDIDsCANOperationCompleted
        End If
        Me.InvokeAsync("searchDIDsCAN", New Object() {params}, Me.searchDIDsCANOperationCompleted, userState)
    End Sub
    
    Private Sub OnsearchDIDsCANOperationCompleted(ByVal arg As Object)
        ' The args passed to the event are a new object for each completion, so handlers may keep
        ' them without sharing state between calls.
        If (Not (Me.searchDIDsCANCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent searchDIDsCANCompleted(Me, New searchDIDsCANCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The USA search differs from the CAN search only in its input type and operation name. The
    ''' namespace and return element are the same.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function searchDIDsUSA(ByVal params As searchDIDsUSAInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        Dim results() As Object = Me.Invoke("searchDIDsUSA", New Object() {params})
        ' A deserialized value that is not an array makes this CType throw, even when the call
        ' itself succeeded on the wire.
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub searchDIDsUSAAsync(ByVal params As searchDIDsUSAInput)
        Me.searchDIDsUSAAsync(params, Nothing)
    End Sub
    
    ''' <summary>
    ''' After the delegate is cached, each searchDIDsUSAAsync call costs one argument array and one
    ''' InvokeAsync call.
    ''' </summary>
    Public Overloads Sub searchDIDsUSAAsync(ByVal params As searchDIDsUSAInput, ByVal userState As Object)
        If (Me.searchDIDsUSAOperationCompleted Is Nothing) Then
            Me.searchDIDsUSAOperationCompleted = AddressOf Me.OnsearchDIDsUSAOperationCompleted
        End If
        Me.InvokeAsync("searchDIDsUSA", New Object() {params}, Me.searchDIDsUSAOperationCompleted, userState)
    End Sub
    
    Private Sub OnsearchDIDsUSAOperationCompleted(ByVal arg As Object)
        ' This check reads the event's backing field directly rather than using RaiseEvent alone,
        ' so the cast of arg is skipped when nobody listens.
        If (Not (Me.searchDIDsUSACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent searchDIDsUSACompleted(Me, New searchDIDsUSACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The toll-free search for CanUS follows the same pattern as the other search operations,
    ''' keyed by the operation name searchTollFreeCanUS.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function searchTollFreeCanUS(ByVal params As searchTollFreeCanUSInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        Dim results() As Object = Me.Invoke("searchTollFreeCanUS", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub searchTollFreeCanUSAsync(ByVal params As searchTollFreeCanUSInput)
        Me.searchTollFreeCanUSAsync(params, Nothing)
    End Sub
    
    ''' <summary>
    ''' Passing the same userState object to two concurrent calls leaves handlers unable to tell
    ''' which reply is which.
    ''' </summary>
    Public Overloads Sub searchTollFreeCanUSAsync(ByVal params As searchTollFreeCanUSInput, ByVal userState As Object)
        If (Me.searchTollFreeCanUSOperationCompleted Is Nothing) Then
            Me.searchTollFreeCanUSOperationCompleted = AddressOf Me.OnsearchTollFreeCanUSOperationCompleted
        End If
        Me.InvokeAsync("searchTollFreeCanUS", New Object() {params}, Me.searchTollFreeCanUSOperationCompleted, userState)
    End Sub
    
    Private Sub OnsearchTollFreeCanUSOperationCompleted(ByVal arg As Object)
        If (Not (Me.searchTollFreeCanUSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent searchTollFreeCanUSCompleted(Me, New searchTollFreeCanUSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request element is named searchTollFreeUSA after the method. Renaming the VB function
    ''' changes what goes on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function searchTollFreeUSA(ByVal params As searchTollFreeUSAInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        Dim results() As Object = Me.Invoke("searchTollFreeUSA", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub searchTollFreeUSAAsync(ByVal params As searchTollFreeUSAInput)
        Me.searchTollFreeUSAAsync(params, Nothing)
    End Sub
    
    ''' <summary>
    ''' The async call runs on the thread pool without blocking the caller. The completion is then
    ''' raised as searchTollFreeUSACompleted.
    ''' </summary>
    Public Overloads Sub searchTollFreeUSAAsync(ByVal params As searchTollFreeUSAInput, ByVal userState As Object)
        If (Me.searchTollFreeUSAOperationCompleted Is Nothing) Then
            Me.searchTollFreeUSAOperationCompleted = AddressOf Me.OnsearchTollFreeUSAOperationCompleted
        End If
        Me.InvokeAsync("searchTollFreeUSA", New Object() {params}, Me.searchTollFreeUSAOperationCompleted, userState)
    End Sub
    
    Private Sub OnsearchTollFreeUSAOperationCompleted(ByVal arg As Object)
        If (Not (Me.searchTollFreeUSACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent searchTollFreeUSACompleted(Me, New searchTollFreeUSACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The vanity search shares the urn namespace and the SOAPAction used by the vanity order
    ''' operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function searchVanity(ByVal params As searchVanityInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        Dim results() As Object = Me.Invoke("searchVanity", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub searchVanityAsync(ByVal params As searchVanityInput)
        Me.searchVanityAsync(params, Nothing)
    End Sub
    
    ''' <summary>
    ''' Cancelling this call through CancelAsync with the same userState still raises
    ''' searchVanityCompleted, with Cancelled set.
    ''' </summary>
    Public Overloads Sub searchVanityAsync(ByVal params As searchVanityInput, ByVal userState As Object)
        If (Me.searchVanityOperationCompleted Is Nothing) Then
            Me.searchVanityOperationCompleted = AddressOf Me.OnsearchVanityOperationCompleted
        End If
        Me.InvokeAsync("searchVanity", New Object() {params}, Me.searchVanityOperationCompleted, userState)
    End Sub
    
    Private Sub OnsearchVanityOperationCompleted(ByVal arg As Object)
        If (Not (Me.searchVanityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent searchVanityCompleted(Me, New searchVanityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The set operations from here on also return an Object array, so callers inspect results(0)
    ''' the same way as for searches.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function setCallback(ByVal params As setCallbackInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        Dim results() As Object = Me.Invoke("setCallback", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub setCallbackAsync(ByVal params As setCallbackInput)
        Me.setCallbackAsync(params, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caching the delegate for setCallback is independent of the delegates of the other
    ''' operations.
    ''' </summary>
    Public Overloads Sub setCallbackAsync(ByVal params As setCallbackInput, ByVal userState As Object)
        If (Me.setCallbackOperationCompleted Is Nothing) Then
            Me.setCallbackOperationCompleted = AddressOf Me.OnsetCallbackOperationCompleted
        End If
        Me.InvokeAsync("setCallback", New Object() {params}, Me.setCallbackOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetCallbackOperationCompleted(ByVal arg As Object)
        If (Not (Me.setCallbackCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setCallbackCompleted(Me, New setCallbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' As with the other set operations, the single setCallerIDFilteringInput object is the whole
    ''' request body for this call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function setCallerIDFiltering(ByVal params As setCallerIDFilteringInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        Dim results() As Object = Me.Invoke("setCallerIDFiltering", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub setCallerIDFilteringAsync(ByVal params As setCallerIDFilteringInput)
        Me.setCallerIDFilteringAsync(params, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion event for this operation fires only after the server replies, the call fails,
    ''' or the call is cancelled.
    ''' </summary>
    Public Overloads Sub setCallerIDFilteringAsync(ByVal params As setCallerIDFilteringInput, ByVal userState As Object)
        If (Me.setCallerIDFilteringOperationCompleted Is Nothing) Then
            Me.setCallerIDFilteringOperationCompleted = AddressOf Me.OnsetCallerIDFilteringOperationCompleted
        End If
        Me.InvokeAsync("setCallerIDFiltering", New Object() {params}, Me.setCallerIDFilteringOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetCallerIDFilteringOperationCompleted(ByVal arg As Object)
        If (Not (Me.setCallerIDFilteringCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setCallerIDFilteringCompleted(Me, New setCallerIDFilteringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' setClient sends its input in the same RPC wrapper. The server response is read back from the
    ''' "return" part only.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function setClient(ByVal params As setClientInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        Dim results() As Object = Me.Invoke("setClient", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub setClientAsync(ByVal params As setClientInput)
        Me.setClientAsync(params, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate guard means the AddressOf expression is evaluated on the first async setClient
    ''' call only.
    ''' </summary>
    Public Overloads Sub setClientAsync(ByVal params As setClientInput, ByVal userState As Object)
        If (Me.setClientOperationCompleted Is Nothing) Then
            Me.setClientOperationCompleted = AddressOf Me.OnsetClientOperationCompleted
        End If
        Me.InvokeAsync("setClient", New Object() {params}, Me.setClientOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetClientOperationCompleted(ByVal arg As Object)
        If (Not (Me.setClientCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setClientCompleted(Me, New setClientCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' setDIDInfo returns the raw Object array from the response without interpreting its contents
    ''' here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function setDIDInfo(ByVal params As setDIDInfoInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        Dim results() As Object = Me.Invoke("setDIDInfo", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub setDIDInfoAsync(ByVal params As setDIDInfoInput)
        Me.setDIDInfoAsync(params, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is not inspected here. It is passed through to InvokeAsync and later to
    ''' setDIDInfoCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub setDIDInfoAsync(ByVal params As setDIDInfoInput, ByVal userState As Object)
        If (Me.setDIDInfoOperationCompleted Is Nothing) Then
            Me.setDIDInfoOperationCompleted = AddressOf Me.OnsetDIDInfoOperationCompleted
        End If
        Me.InvokeAsync("setDIDInfo", New Object() {params}, Me.setDIDInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetDIDInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.setDIDInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setDIDInfoCompleted(Me, New setDIDInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The operation name string setDIDPOP must match both this function and the name given to
    ''' InvokeAsync below, or the metadata lookup fails.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function setDIDPOP(ByVal params As setDIDPOPInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        Dim results() As Object = Me.Invoke("setDIDPOP", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub setDIDPOPAsync(ByVal params As setDIDPOPInput)
        Me.setDIDPOPAsync(params, Nothing)
    End Sub
    
    ''' <summary>
    ''' As with the other operations, the async path only reports the outcome through
    ''' setDIDPOPCompleted, never by a return value.
    ''' </summary>
    Public Overloads Sub setDIDPOPAsync(ByVal params As setDIDPOPInput, ByVal userState As Object)
        If (Me.setDIDPOPOperationCompleted Is Nothing) Then
            Me.setDIDPOPOperationCompleted = AddressOf Me.OnsetDIDPOPOperationCompleted
        End If
        Me.InvokeAsync("setDIDPOP", New Object() {params}, Me.setDIDPOPOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetDIDPOPOperationCompleted(ByVal arg As Object)
        If (Not (Me.setDIDPOPCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setDIDPOPCompleted(Me, New setDIDPOPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Routing settings travel as one setDIDRoutingInput object, serialized with SOAP encoding
    ''' under the service urn.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function setDIDRouting(ByVal params As setDIDRoutingInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        Dim results() As Object = Me.Invoke("setDIDRouting", New Object() {params})
        Return CType(results(0),Object())
    End Function
    
    Public Overloads Sub setDIDRoutingAsync(ByVal params As setDIDRoutingInput)
        Me.setDIDRoutingAsync(params, Nothing)
    End Sub
    
    ''' <summary>
    ''' The setDIDRouting completion delegate is held per client instance, so two client objects
    ''' keep separate delegates and events.
    ''' </summary>
    Public Overloads Sub setDIDRoutingAsync(ByVal params As setDIDRoutingInput, ByVal userState As Object)
        If (Me.setDIDRoutingOperationCompleted Is Nothing) Then
            Me.setDIDRoutingOperationCompleted = AddressOf Me.OnsetDIDRoutingOperationCompleted
        End If
        Me.InvokeAsync("setDIDRouting", New Object() {params}, Me.setDIDRoutingOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetDIDRoutingOperationCompleted(ByVal arg As Object)
        If (Not (Me.setDIDRoutingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setDIDRoutingCompleted(Me, New setDIDRoutingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' setDIDVoicemail is exposed here only as a blocking call. Its reply is returned directly to
    ''' the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:RalreVikService", RequestNamespace:="urn:RalreVikService", ResponseNamespace:="urn:RalreVikService")>  _
    Public Function setDIDVoicemail(ByVal params As setDIDVoicemailInput) As <System.Xml.Serialization.SoapElementAttribute("return")> Object()
        ' The call blocks until the voicemail setting reply arrives. A fault is thrown as an
        ' exception instead of being returned in the array.
        Dim results() As Object = Me.Invoke("setDIDVoicemail", New Object() {params})
        ' As with every operation here, only results(0) is used, cast to Object(); a non-array
        ' value throws InvalidCastException.
        Return CType(results(0),Object())
    End Function
    
End Class
