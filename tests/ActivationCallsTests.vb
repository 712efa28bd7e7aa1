''' <summary>
''' Checks that activation and activation-log calls complete against the server StandIn starts,
''' which copies each request element back and fills ErrMsg and Msg with the refusal. Asynchronous
''' tests start their calls together, collect completions in one StandIn keyed by UserState, wait
''' for exactly that many, then look each up. Other tests cover a synchronous call, a port with
''' nothing listening and a cancelled call.
''' </summary>
Public Class ActivationCallsTests

    <Fact>
    Public Async Function ActivationCallsCompleteRefused() As Task
        Dim service As Service = StandIn.NewService()
        Dim calls As New StandIn()
        AddHandler service.WebActiveCompleted, AddressOf calls.Completed
        AddHandler service.WebActive2Completed, AddressOf calls.Completed
        AddHandler service.WebRemoveCompleted, AddressOf calls.Completed
        AddHandler service.Crash_KaijoCompleted, AddressOf calls.Completed
        ' Each UserState is unique and equals the operation name, because StandIn stores args with
        ' Dictionary.Add under it and RefusedStatus both finds the args and builds the expected
        ' refusal from that one string.
        service.WebActiveAsync("P1", "S1", "M1", "C1", "sent", "WebActive")
        service.WebActive2Async("P1", "S1", "M1", "C1", "sent", "WebActive2")
        service.WebRemoveAsync("P1", "S1", "M1", "C1", "sent", "WebRemove")
        ' Whether or not the request carries an ErrMsg element, the server's answer always has one
        ' holding the refusal, so Nothing sent here still comes back as the refusal text.
        service.Crash_KaijoAsync(Nothing, "Crash_Kaijo")
        ' The count must match the four calls started: fewer would return before every key is
        ' present, more would fail after the 30-second wait.
        Dim all = Await calls.WaitFor(4)

        StandIn.RefusedStatus(Of WebActiveCompletedEventArgs)(all, "WebActive")
        StandIn.RefusedStatus(Of WebActive2CompletedEventArgs)(all, "WebActive2")
        StandIn.RefusedStatus(Of WebRemoveCompletedEventArgs)(all, "WebRemove")
        StandIn.RefusedStatus(Of Crash_KaijoCompletedEventArgs)(all, "Crash_Kaijo")
    End Function

    <Fact>
    Public Async Function ActivationLogCallsCompleteRefused() As Task
        Dim service As Service = StandIn.NewService()
        Dim calls As New StandIn()
        AddHandler service.ActivationLog_Put2Completed, AddressOf calls.Completed
        AddHandler service.ActivationLog_RemoveCompleted, AddressOf calls.Completed
        AddHandler service.ActivationLogTableDataReadWithJyokenCompleted, AddressOf calls.Completed
        service.ActivationLog_Put2Async("sent", "ActivationLog_Put2")
        service.ActivationLog_RemoveAsync("sent", "ActivationLog_Remove")
        service.ActivationLogTableDataReadWithJyokenAsync("p_ProductID = 'P1'", "sent", "ActivationLogTableDataReadWithJyoken")
        Dim all = Await calls.WaitFor(3)

        StandIn.RefusedStatus(Of ActivationLog_Put2CompletedEventArgs)(all, "ActivationLog_Put2")
        StandIn.RefusedStatus(Of ActivationLog_RemoveCompletedEventArgs)(all, "ActivationLog_Remove")
        ' Refused is used here, not RefusedStatus, because this call's Result is expected to be
        ' Nothing rather than an Integer 0.
        Dim read = StandIn.Refused(Of ActivationLogTableDataReadWithJyokenCompletedEventArgs)(all, "ActivationLogTableDataReadWithJyoken")
        Assert.Null(read.Result)
        Assert.Equal(StandIn.Refusal("ActivationLogTableDataReadWithJyoken"), read.ErrMsg)
    End Function

    <Fact>
    Public Sub SyncCallCopiesByReferenceValuesBack()
        Dim message As String = "sent"
        ' message goes by reference; the answer replaces ErrMsg with the refusal and has no result
        ' element, so message comes back as the refusal and the call returns 0.
        Assert.Equal(0, StandIn.NewService().WebActive("P1", "S1", "M1", "C1", message))
        Assert.Equal(StandIn.Refusal("WebActive"), message)
    End Sub

    <Fact>
    Public Async Function CallWhereNothingListensCompletesWithError() As Task
        Dim service As New Service()
        ' FreePort hands back a port that was just released with nothing listening on it, so the
        ' connection fails and the completion carries an Error.
        service.Url = "http://localhost:" & FreePort() & "/Service.asmx"
        Dim calls As New StandIn()
        AddHandler service.WebActiveCompleted, AddressOf calls.Completed
        service.WebActiveAsync("P1", "S1", "M1", "C1", "sent", "unreachable")
        Dim args = CType((Await calls.WaitFor(1))("unreachable"), WebActiveCompletedEventArgs)
        Assert.NotNull(args.Error)
        ' Reading Result on args that carry an Error throws, with the Error wrapped in
        ' TargetInvocationException by AsyncCompletedEventArgs.
        Assert.Throws(Of System.Reflection.TargetInvocationException)(Function() args.Result)
    End Function

    <Fact>
    Public Async Function CancelledCallCompletesCancelled() As Task
        Dim port As Integer = FreePort()
        ' This listener accepts the connection but is never asked for a context, so no answer
        ' comes and the call stays pending until it is cancelled.
        Dim silent As New HttpListener()
        silent.Prefixes.Add("http://localhost:" & port & "/")
        silent.Start()
        Try
            Dim service As New Service()
            service.Url = "http://localhost:" & port & "/Service.asmx"
            Dim calls As New StandIn()
            AddHandler service.WebActiveCompleted, AddressOf calls.Completed
            service.WebActiveAsync("P1", "S1", "M1", "C1", "sent", "held")
            ' CancelAsync takes the UserState the call was started with; Result on cancelled args
            ' throws InvalidOperationException.
            service.CancelAsync("held")
            Dim args = CType((Await calls.WaitFor(1))("held"), WebActiveCompletedEventArgs)
            Assert.True(args.Cancelled)
            Assert.Throws(Of InvalidOperationException)(Function() args.Result)
        Finally
            silent.Close()
        End Try
    End Function

    Friend Shared Function FreePort() As Integer
        ' Binding port 0 lets the system pick a free loopback port; stopping the probe releases it
        ' for the test to use.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Return port
    End Function
End Class
