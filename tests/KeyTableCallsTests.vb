''' <summary>
''' Checks that key-table read, check and delete calls complete refused against the server StandIn
''' starts. Read calls return a table, and since the answer carries no result element their Result
''' is Nothing; the other calls return an Integer status checked as 0 with the refusal in ErrMsg.
''' </summary>
Public Class KeyTableCallsTests

    <Fact>
    Public Async Function ReadingCallsCompleteRefusedWithNoRows() As Task
        Dim service As Service = StandIn.NewService()
        Dim calls As New StandIn()
        ' Each event needs its handler before its Async call starts, or the completion would never
        ' reach calls and WaitFor would time out.
        AddHandler service.ActivationKeyTableDataReadCompleted, AddressOf calls.Completed
        AddHandler service.ActivationKeyTableDataReadWithJyokenCompleted, AddressOf calls.Completed
        AddHandler service.ActivationKeyTableDataReadWithJyoken2Completed, AddressOf calls.Completed
        AddHandler service.ActivationDataTableDataReadWithJyokenCompleted, AddressOf calls.Completed
        service.ActivationKeyTableDataReadAsync("sent", "ActivationKeyTableDataRead")
        ' The condition text is sent but plays no part in the answer, which copies request
        ' elements back and refuses every operation.
        service.ActivationKeyTableDataReadWithJyokenAsync("p_ProductID = 'P1'", "sent", "ActivationKeyTableDataReadWithJyoken")
        service.ActivationKeyTableDataReadWithJyoken2Async("p_ProductID = 'P2'", "sent", "ActivationKeyTableDataReadWithJyoken2")
        service.ActivationDataTableDataReadWithJyokenAsync("p_ProductID = 'P3'", "sent", "ActivationDataTableDataReadWithJyoken")
        ' WaitFor returns once four completions have arrived, each within 30 seconds, or fails the
        ' test.
        Dim all = Await calls.WaitFor(4)

        ' Refused, not RefusedStatus, because a read's Result is a table expected to be Nothing
        ' rather than an Integer 0.
        Dim read = StandIn.Refused(Of ActivationKeyTableDataReadCompletedEventArgs)(all, "ActivationKeyTableDataRead")
        Assert.Null(read.Result)
        ' ErrMsg still holds the refusal, built from the operation name the server reads from the
        ' request's first Body element.
        Assert.Equal(StandIn.Refusal("ActivationKeyTableDataRead"), read.ErrMsg)
        Dim jyoken = StandIn.Refused(Of ActivationKeyTableDataReadWithJyokenCompletedEventArgs)(all, "ActivationKeyTableDataReadWithJyoken")
        Assert.Null(jyoken.Result)
        Assert.Equal(StandIn.Refusal("ActivationKeyTableDataReadWithJyoken"), jyoken.ErrMsg)
        Dim jyoken2 = StandIn.Refused(Of ActivationKeyTableDataReadWithJyoken2CompletedEventArgs)(all, "ActivationKeyTableDataReadWithJyoken2")
        Assert.Null(jyoken2.Result)
        Assert.Equal(StandIn.Refusal("ActivationKeyTableDataReadWithJyoken2"), jyoken2.ErrMsg)
        Dim data = StandIn.Refused(Of ActivationDataTableDataReadWithJyokenCompletedEventArgs)(all, "ActivationDataTableDataReadWithJyoken")
        Assert.Null(data.Result)
        Assert.Equal(StandIn.Refusal("ActivationDataTableDataReadWithJyoken"), data.ErrMsg)
    End Function

    <Fact>
    Public Async Function CheckingCallsCompleteRefused() As Task
        Dim service As Service = StandIn.NewService()
        Dim calls As New StandIn()
        AddHandler service.CheckKeyDataCompleted, AddressOf calls.Completed
        AddHandler service.CheckKeyData2Completed, AddressOf calls.Completed
        AddHandler service.KeyRecordCheckCompleted, AddressOf calls.Completed
        AddHandler service.DataRecordCheckCompleted, AddressOf calls.Completed
        service.CheckKeyDataAsync("sent", "CheckKeyData")
        service.CheckKeyData2Async("sent", "CheckKeyData2")
        service.KeyRecordCheckAsync("sent", "KeyRecordCheck")
        service.DataRecordCheckAsync("sent", "DataRecordCheck")
        Dim all = Await calls.WaitFor(4)

        ' These checks cover only ErrMsg, which holds the refusal, and Result, which comes back 0.
        StandIn.RefusedStatus(Of CheckKeyDataCompletedEventArgs)(all, "CheckKeyData")
        StandIn.RefusedStatus(Of CheckKeyData2CompletedEventArgs)(all, "CheckKeyData2")
        StandIn.RefusedStatus(Of KeyRecordCheckCompletedEventArgs)(all, "KeyRecordCheck")
        StandIn.RefusedStatus(Of DataRecordCheckCompletedEventArgs)(all, "DataRecordCheck")
    End Function

    <Fact>
    Public Async Function DeletingCallsCompleteRefused() As Task
        ' Each test builds its own StandIn, so completions from other tests never land in this
        ' dictionary.
        Dim service As Service = StandIn.NewService()
        Dim calls As New StandIn()
        AddHandler service.ActivationKeyDataDeleteCompleted, AddressOf calls.Completed
        AddHandler service.ActivationKeyDataDelete_SelectedDataCompleted, AddressOf calls.Completed
        AddHandler service.ActivationKeyDataDelete_AllDataCompleted, AddressOf calls.Completed
        ' ActivationKeyDataDelete sends product and serial values besides ErrMsg; only status and
        ' message are checked.
        service.ActivationKeyDataDeleteAsync("P1", "S1", "sent", "ActivationKeyDataDelete")
        service.ActivationKeyDataDelete_SelectedDataAsync("sent", "ActivationKeyDataDelete_SelectedData")
        service.ActivationKeyDataDelete_AllDataAsync("sent", "ActivationKeyDataDelete_AllData")
        Dim all = Await calls.WaitFor(3)

        ' Each lookup uses the UserState passed to its Async call, which here is also the
        ' operation name.
        StandIn.RefusedStatus(Of ActivationKeyDataDeleteCompletedEventArgs)(all, "ActivationKeyDataDelete")
        StandIn.RefusedStatus(Of ActivationKeyDataDelete_SelectedDataCompletedEventArgs)(all, "ActivationKeyDataDelete_SelectedData")
        StandIn.RefusedStatus(Of ActivationKeyDataDelete_AllDataCompletedEventArgs)(all, "ActivationKeyDataDelete_AllData")
    End Function
End Class
