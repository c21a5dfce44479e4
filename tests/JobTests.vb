Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading
Imports System.Web.Services.Protocols
Imports RalreVik.cynotec
Imports Xunit

' Hosts the stand-in of stubs/ in-process on a free loopback port for the tests below.
Public Class StandInHost
    Implements IDisposable

    ''' <summary>
    ''' Base address of the running StandInServer, ending in a slash; JobTests.Service copies it
    ''' into each client's Url so every call in the class reaches this one server.
    ''' </summary>
    Public ReadOnly Url As String
    Private ReadOnly server As StandIn.StandInServer

    ''' <summary>
    ''' xUnit builds one StandInHost per test class through IClassFixture, so this port is chosen
    ''' and the server started once, then shared by every fact in JobTests until Dispose.
    ''' </summary>
    Public Sub New()
        Dim port As Integer = FreePort()
        Me.Url = "http://localhost:" & port & "/"
        Me.server = New StandIn.StandInServer(port)
        Me.server.Start()
    End Sub

    ''' <summary>
    ''' Binding to port 0 makes the operating system assign an unused loopback port; the port is
    ''' read from LocalEndpoint and released at once so that StandInServer's HttpListener can
    ''' register it.
    ''' </summary>
    Public Shared Function FreePort() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>
    ''' Closing the listener makes the pending GetContext in StandInServer.Serve throw, and that
    ''' loop catches the exception and returns, so the background worker thread ends.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Me.server.Stop()
    End Sub
End Class

''' <summary>
''' Each fact sends one typed input object through the RalreVik_Service client, and StandInServer
''' echoes the fields it received. The assertions therefore check the element names and text the
''' client wrote, such as booleans as "true" or "false" and decimals with a point.
''' </summary>
Public Class JobTests
    Implements IClassFixture(Of StandInHost)

    Private ReadOnly host As StandInHost

    Public Sub New(ByVal host As StandInHost)
        Me.host = host
    End Sub

    ''' <summary>
    ''' A new client on each call keeps event handlers and pending async state from carrying over
    ''' between calls; only its Url changes, to the fixture's server.
    ''' </summary>
    Private Function Service() As RalreVik_Service
        Dim client As New RalreVik_Service()
        client.Url = Me.host.Url
        Return client
    End Function

    ' The reply must hold success, the operation's name and each field sent, as name=value.
    Private Shared Sub AssertReply(ByVal reply As Object(), ByVal operation As String, ByVal ParamArray fields As String())
        ' StandInServer puts "success" first, then the operation element's local name, then one
        ' name=value entry per field in request order. Only the first two positions are checked;
        ' the fields are checked by containment, so their order and extra fields don't matter.
        Assert.Equal("success", reply(0))
        Assert.Equal(operation, reply(1))
        For Each field As String In fields
            Assert.Contains(field, reply)
        Next
        ' StandInServer leaves api_password out of its echo even when one was sent, so this check
        ' holds for every reply it returns.
        Assert.DoesNotContain(reply, Function(item) CStr(item).StartsWith("api_password"))
    End Sub

    ''' <summary>
    ''' The start callback receives a handler, must attach it to the client's Completed event and
    ''' then begin the async call. The handler stores the event args and sets the event, and WaitOne
    ''' makes the stored value visible on the test thread before it is returned. If nothing arrives
    ''' within 20 seconds the assertion fails instead of hanging the run.
    ''' </summary>
    Private Shared Function WaitForCompleted(Of T As EventArgs)(ByVal start As Action(Of Action(Of Object, T))) As T
        Dim done As New ManualResetEvent(False)
        Dim received As T = Nothing
        start(Sub(sender, e)
                  received = e
                  done.Set()
              End Sub)
        Assert.True(done.WaitOne(20000), "no Completed event")
        Return received
    End Function

    <Fact>
    Public Sub Endpoint_comes_from_the_setting_and_manages_default_credentials()
        Dim client As New RalreVik_Service()
        ' A new client takes port 8080 on localhost as its default Url, the same port
        ' StandInServer's Main falls back to without an argument. The test expects
        ' UseDefaultCredentials to be on there and off once Url points at another host.
        Assert.Equal("http://localhost:8080/", client.Url)
        Assert.True(client.UseDefaultCredentials)
        client.Url = "http://remote.example/api"
        Assert.False(client.UseDefaultCredentials)

        ' Setting UseDefaultCredentials explicitly before changing Url is expected to keep it on,
        ' unlike the implicit default above.
        Dim chosen As New RalreVik_Service()
        chosen.UseDefaultCredentials = True
        chosen.Url = "http://remote.example/api"
        Assert.True(chosen.UseDefaultCredentials)

        Dim fresh As New RalreVik_Service()
        ' A relative address is expected to be rejected with UriFormatException when it is
        ' assigned, not when a call is made.
        Assert.Throws(Of UriFormatException)(Sub() fresh.Url = "api/soap")
    End Sub

    <Fact>
    Public Sub Account_and_call_records()
        ' noanswer is never set here, yet the expected reply holds "noanswer=false", so the client
        ' serializes an unset Boolean as false. The timezone value -5.5D must come back as "-5.5"
        ' and answered=True as lowercase "true".
        Dim reply As Object() = Service().getCDR(New getCDRInput With {.api_username = "alice", .api_password = "secret", .date_from = "2026-12-01", .date_to = "2026-12-14", .answered = True, .timezone = -5.5D, .calltype = "all", .account = "100001_main"})
        AssertReply(reply, "getCDR", "api_username=alice", "date_from=2026-12-01", "date_to=2026-12-14", "answered=true", "noanswer=false", "timezone=-5.5", "calltype=all", "account=100001_main")
        AssertReply(Service().delRecording(New delRecordingInput With {.api_username = "alice", .api_password = "secret", .recording = "7001"}), "delRecording", "recording=7001")
    End Sub

    <Fact>
    Public Sub Reseller_clients()
        ' The decimals 9.95D and 20.5D are expected as "9.95" and "20.5", with a point and without
        ' trailing zeros.
        AssertReply(Service().addCharge(New addChargeInput With {.api_username = "alice", .api_password = "secret", .client = "561115", .charge = 9.95D, .description = "setup", .test = True}),
                    "addCharge", "client=561115", "charge=9.95", "description=setup", "test=true")
        AssertReply(Service().addPayment(New addPaymentInput With {.api_username = "alice", .api_password = "secret", .client = "561115", .payment = 20.5D, .description = "cash", .test = True}),
                    "addPayment", "client=561115", "payment=20.5", "description=cash", "test=true")
    End Sub

    <Fact>
    Public Sub Reference_lists()
        AssertReply(Service().getRateCentersUSA(New getRateCentersUSAInput With {.api_username = "alice", .api_password = "secret", .state = "NY"}), "getRateCentersUSA", "state=NY")
        AssertReply(Service().getDIDCountries(New getDIDCountriesInput With {.api_username = "alice", .api_password = "secret", .country_id = "205", .type = "tollfree"}), "getDIDCountries", "country_id=205", "type=tollfree")
    End Sub

    <Fact>
    Public Sub Sub_accounts()
        ' Every field of this input is a string, so each expected entry is the assigned text
        ' unchanged.
        AssertReply(Service().createSubAccount(New createSubAccountInput With {.api_username = "alice", .api_password = "secret", .username = "desk", .protocol = "1", .auth_type = "1", .password = "pw", .device_type = "2", .lock_international = "0", .international_route = "1", .music_on_hold = "default"}),
                    "createSubAccount", "username=desk", "protocol=1", "auth_type=1", "password=pw", "device_type=2", "lock_international=0", "international_route=1", "music_on_hold=default")
        AssertReply(Service().delSubAccount(New delSubAccountInput With {.api_username = "alice", .api_password = "secret", .id = "99785"}), "delSubAccount", "id=99785")
    End Sub

    <Fact>
    Public Sub Finding_and_ordering_numbers()
        AssertReply(Service().searchDIDsUSA(New searchDIDsUSAInput With {.api_username = "alice", .api_password = "secret", .state = "FL", .type = "starts", .query = "305"}), "searchDIDsUSA", "state=FL", "type=starts", "query=305")
        AssertReply(Service().orderDID(New orderDIDInput With {.api_username = "alice", .api_password = "secret", .did = "3055551234", .routing = "account:100001", .pop = "5", .dialtime = "60", .cnam = "1", .billing_type = "1", .monthly = "0.99", .test = True}),
                    "orderDID", "did=3055551234", "routing=account:100001", "pop=5", "dialtime=60", "cnam=1", "billing_type=1", "monthly=0.99", "test=true")
    End Sub

    <Fact>
    Public Sub Managing_numbers()
        AssertReply(Service().setDIDRouting(New setDIDRoutingInput With {.api_username = "alice", .api_password = "secret", .did = "5551234567", .routing = "vm:101"}), "setDIDRouting", "did=5551234567", "routing=vm:101")
        ' Only this assertion and the async getBalance test check that api_username itself is
        ' echoed.
        AssertReply(Service().cancelDID(New cancelDIDInput With {.api_username = "alice", .api_password = "secret", .did = "5551234567"}), "cancelDID", "api_username=alice", "did=5551234567")
    End Sub

    <Fact>
    Public Sub Voicemail()
        ' "name=Front desk" shows that the embedded space survives both the client's serialization
        ' and StandInServer's InnerText read.
        AssertReply(Service().createVoicemail(New createVoicemailInput With {.api_username = "alice", .api_password = "secret", .digits = "101", .name = "Front desk", .password = "4321", .skip_password = "0", .email = "desk@example.org", .attach_message = "yes", .language = "en"}),
                    "createVoicemail", "digits=101", "name=Front desk", "password=4321", "skip_password=0", "email=desk@example.org", "attach_message=yes", "language=en")
    End Sub

    <Fact>
    Public Sub Call_handling()
        AssertReply(Service().setTimeConditions(New setTimeConditionsInput With {.api_username = "alice", .api_password = "secret", .name = "office", .routing_match = "account:100001", .routing_nomatch = "vm:101", .starthour = "9", .endhour = "17", .weekdaystart = "mon", .weekdayend = "fri"}),
                    "setTimeConditions", "name=office", "routing_match=account:100001", "routing_nomatch=vm:101", "starthour=9", "endhour=17", "weekdaystart=mon", "weekdayend=fri")
        AssertReply(Service().delForwarding(New delForwardingInput With {.api_username = "alice", .api_password = "secret", .forwarding = "18"}), "delForwarding", "forwarding=18")
    End Sub

    <Fact>
    Public Sub Async_call_raises_its_Completed_event()
        Dim client As RalreVik_Service = Service()
        ' UserState is compared by reference with Assert.Same, so a fresh Object proves that the
        ' exact token passed to getBalanceAsync comes back in the event args.
        Dim state As New Object()
        Dim e As getBalanceCompletedEventArgs = WaitForCompleted(Of getBalanceCompletedEventArgs)(
            Sub(handler)
                ' The lambda adapts the Completed event's signature to the generic handler. It is
                ' attached before getBalanceAsync starts, so a fast reply cannot raise the event
                ' before anyone listens.
                AddHandler client.getBalanceCompleted, Sub(sender, args) handler(sender, args)
                client.getBalanceAsync(New getBalanceInput With {.api_username = "alice", .api_password = "secret", .advanced = True}, state)
            End Sub)
        Assert.Null(e.Error)
        Assert.Same(state, e.UserState)
        AssertReply(e.Result, "getBalance", "api_username=alice", "advanced=true")
    End Sub

    <Fact>
    Public Sub Faults_surface_from_blocking_and_async_calls()
        ' StandInServer counts a credential only when its text is non-empty, so the empty
        ' api_password leaves the count at 1. It answers 500 with a fault whose faultstring is
        ' "missing_credentials", and the blocking call surfaces this as a SoapException.
        Dim fault As SoapException = Assert.Throws(Of SoapException)(Function() Service().getBalance(New getBalanceInput With {.api_username = "alice", .api_password = ""}))
        Assert.Contains("missing_credentials", fault.Message)

        Dim client As RalreVik_Service = Service()
        Dim e As getIPCompletedEventArgs = WaitForCompleted(Of getIPCompletedEventArgs)(
            Sub(handler)
                AddHandler client.getIPCompleted, Sub(sender, args) handler(sender, args)
                ' This overload takes no user state, and with api_password unset the call faults.
                ' The fault arrives in e.Error instead of being thrown, and reading Result
                ' rethrows it wrapped in TargetInvocationException, as AsyncCompletedEventArgs
                ' does.
                client.getIPAsync(New getIPInput With {.api_username = "alice"})
            End Sub)
        Assert.IsType(Of SoapException)(e.Error)
        Assert.Throws(Of TargetInvocationException)(Function() e.Result)
    End Sub

    <Fact>
    Public Sub CancelAsync_cancels_a_pending_call()
        ' This listener is started but never accepts or answers, so the client's request stays
        ' pending with no reply. That leaves CancelAsync something in flight to cancel.
        Dim silent As New TcpListener(IPAddress.Loopback, 0)
        silent.Start()
        Try
            Dim client As New RalreVik_Service()
            client.Url = "http://localhost:" & CType(silent.LocalEndpoint, IPEndPoint).Port & "/"
            Dim state As New Object()
            Dim e As getServersInfoCompletedEventArgs = WaitForCompleted(Of getServersInfoCompletedEventArgs)(
                Sub(handler)
                    AddHandler client.getServersInfoCompleted, Sub(sender, args) handler(sender, args)
                    client.getServersInfoAsync(New getServersInfoInput With {.api_username = "alice", .api_password = "secret"}, state)
                    ' CancelAsync is given the same state object passed to getServersInfoAsync,
                    ' which identifies which pending call to cancel.
                    client.CancelAsync(state)
                End Sub)
            Assert.True(e.Cancelled)
            Assert.Same(state, e.UserState)
            ' On a cancelled call AsyncCompletedEventArgs throws InvalidOperationException from
            ' Result rather than returning Nothing.
            Assert.Throws(Of InvalidOperationException)(Function() e.Result)
        Finally
            ' Stopping in Finally releases the port even when an assertion above fails.
            silent.Stop()
        End Try
    End Sub
End Class
