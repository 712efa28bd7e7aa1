''' <summary>
''' Checks that all sixteen key-adding operations complete refused when started together against one
''' StandIn. Most send only ErrMsg, so only Result 0 and the refusal text are checked; the
''' numbering-3 variants also echo a serial string and count, and the grid-format and double-check
''' variants echo a row number. Each echoed value differs from the others, so a mixed-up answer
''' would show.
''' </summary>
Public Class KeyAddingCallsTests

    <Fact>
    Public Async Function KeyAddingCallsCompleteRefused() As Task
        Dim service As Service = StandIn.NewService()
        Dim calls As New StandIn()
        ' One handler per operation, all sharing calls.Completed, which keys args by UserState, so
        ' the sixteen UserStates passed below must all differ or Dictionary.Add would throw.
        AddHandler service.ActivationKeyDataAddCompleted, AddressOf calls.Completed
        AddHandler service.ActivationKeyDataAdd2Completed, AddressOf calls.Completed
        AddHandler service.ActivationKeyDataAdd3Completed, AddressOf calls.Completed
        AddHandler service.ActivationKeyDataAdd_Use_DataGridViewCompleted, AddressOf calls.Completed
        AddHandler service.ActivationKeyDataAdd_Use_DataGridView2Completed, AddressOf calls.Completed
        AddHandler service.ActivationKeyDataAdd_Use_DataGridView3Completed, AddressOf calls.Completed
        AddHandler service.ActivationKeyDataAdd_NumberingCompleted, AddressOf calls.Completed
        AddHandler service.ActivationKeyDataAdd_Numbering2Completed, AddressOf calls.Completed
        AddHandler service.ActivationKeyDataAdd_Numbering3Completed, AddressOf calls.Completed
        AddHandler service.ActivationKeyDataAdd_GridFormatCompleted, AddressOf calls.Completed
        AddHandler service.ActivationKeyDataAdd_GridFormat2Completed, AddressOf calls.Completed
        AddHandler service.ActivationKeyDataAdd_GridFormat3Completed, AddressOf calls.Completed
        AddHandler service.ActivationKeyDataAdd_RandomNumberingCompleted, AddressOf calls.Completed
        AddHandler service.ActivationKeyDataAdd_RandomNumbering2Completed, AddressOf calls.Completed
        AddHandler service.ActivationKeyDataAdd_RandomNumbering3Completed, AddressOf calls.Completed
        AddHandler service.ActivationKeyDataInDataTable_DoubleCheckCompleted, AddressOf calls.Completed
        ' UserState is the operation name for every call here, which lets RefusedStatus both find
        ' the args and build the expected refusal text.
        service.ActivationKeyDataAddAsync("sent", "ActivationKeyDataAdd")
        service.ActivationKeyDataAdd2Async("sent", "ActivationKeyDataAdd2")
        service.ActivationKeyDataAdd3Async("sent", "ActivationKeyDataAdd3")
        service.ActivationKeyDataAdd_Use_DataGridViewAsync("sent", "ActivationKeyDataAdd_Use_DataGridView")
        service.ActivationKeyDataAdd_Use_DataGridView2Async("sent", "ActivationKeyDataAdd_Use_DataGridView2")
        service.ActivationKeyDataAdd_Use_DataGridView3Async("sent", "ActivationKeyDataAdd_Use_DataGridView3")
        service.ActivationKeyDataAdd_NumberingAsync("sent", "ActivationKeyDataAdd_Numbering")
        service.ActivationKeyDataAdd_Numbering2Async("sent", "ActivationKeyDataAdd_Numbering2")
        ' S-0001 and 3 are sent by reference and expected back unchanged as ReturnSerialNoStr and
        ' ReturnKeyCount.
        service.ActivationKeyDataAdd_Numbering3Async("sent", "S-0001", 3, "ActivationKeyDataAdd_Numbering3")
        ' Long row numbers 11, 12 and 13 give each grid-format variant its own value, so an answer
        ' delivered to the wrong args would fail.
        service.ActivationKeyDataAdd_GridFormatAsync("sent", 11L, "ActivationKeyDataAdd_GridFormat")
        service.ActivationKeyDataAdd_GridFormat2Async("sent", 12L, "ActivationKeyDataAdd_GridFormat2")
        service.ActivationKeyDataAdd_GridFormat3Async("sent", 13L, "ActivationKeyDataAdd_GridFormat3")
        service.ActivationKeyDataAdd_RandomNumberingAsync("sent", "ActivationKeyDataAdd_RandomNumbering")
        service.ActivationKeyDataAdd_RandomNumbering2Async("sent", "ActivationKeyDataAdd_RandomNumbering2")
        service.ActivationKeyDataAdd_RandomNumbering3Async("sent", "S-0002", 4, "ActivationKeyDataAdd_RandomNumbering3")
        ' DoubleCheck sends 14L, a Long distinct from the grid-format row numbers.
        service.ActivationKeyDataInDataTable_DoubleCheckAsync("sent", 14L, "ActivationKeyDataInDataTable_DoubleCheck")
        ' Sixteen matches the number of calls started; the wait allows 30 seconds per completion.
        Dim all = Await calls.WaitFor(16)

        ' Completions may arrive in any order; each is looked up by UserState, so the order of
        ' these checks does not matter.
        StandIn.RefusedStatus(Of ActivationKeyDataAddCompletedEventArgs)(all, "ActivationKeyDataAdd")
        StandIn.RefusedStatus(Of ActivationKeyDataAdd2CompletedEventArgs)(all, "ActivationKeyDataAdd2")
        StandIn.RefusedStatus(Of ActivationKeyDataAdd3CompletedEventArgs)(all, "ActivationKeyDataAdd3")
        StandIn.RefusedStatus(Of ActivationKeyDataAdd_Use_DataGridViewCompletedEventArgs)(all, "ActivationKeyDataAdd_Use_DataGridView")
        StandIn.RefusedStatus(Of ActivationKeyDataAdd_Use_DataGridView2CompletedEventArgs)(all, "ActivationKeyDataAdd_Use_DataGridView2")
        StandIn.RefusedStatus(Of ActivationKeyDataAdd_Use_DataGridView3CompletedEventArgs)(all, "ActivationKeyDataAdd_Use_DataGridView3")
        StandIn.RefusedStatus(Of ActivationKeyDataAdd_NumberingCompletedEventArgs)(all, "ActivationKeyDataAdd_Numbering")
        StandIn.RefusedStatus(Of ActivationKeyDataAdd_Numbering2CompletedEventArgs)(all, "ActivationKeyDataAdd_Numbering2")
        ' RefusedStatus returns the typed args, so the echoed fields can be read straight after
        ' its checks.
        Dim numbered = StandIn.RefusedStatus(Of ActivationKeyDataAdd_Numbering3CompletedEventArgs)(all, "ActivationKeyDataAdd_Numbering3")
        Assert.Equal("S-0001", numbered.ReturnSerialNoStr)
        Assert.Equal(3, numbered.ReturnKeyCount)
        ' Calling RefusedStatus inline keeps the row-number assert on the same args: 11 sent, 11
        ' expected.
        Assert.Equal(11L, StandIn.RefusedStatus(Of ActivationKeyDataAdd_GridFormatCompletedEventArgs)(all, "ActivationKeyDataAdd_GridFormat").p_DoubleRecordRowNo)
        Assert.Equal(12L, StandIn.RefusedStatus(Of ActivationKeyDataAdd_GridFormat2CompletedEventArgs)(all, "ActivationKeyDataAdd_GridFormat2").p_DoubleRecordRowNo)
        Assert.Equal(13L, StandIn.RefusedStatus(Of ActivationKeyDataAdd_GridFormat3CompletedEventArgs)(all, "ActivationKeyDataAdd_GridFormat3").p_DoubleRecordRowNo)
        StandIn.RefusedStatus(Of ActivationKeyDataAdd_RandomNumberingCompletedEventArgs)(all, "ActivationKeyDataAdd_RandomNumbering")
        StandIn.RefusedStatus(Of ActivationKeyDataAdd_RandomNumbering2CompletedEventArgs)(all, "ActivationKeyDataAdd_RandomNumbering2")
        ' RandomNumbering3 sent S-0002 and 4, distinct from Numbering3's S-0001 and 3.
        Dim random = StandIn.RefusedStatus(Of ActivationKeyDataAdd_RandomNumbering3CompletedEventArgs)(all, "ActivationKeyDataAdd_RandomNumbering3")
        Assert.Equal("S-0002", random.ReturnSerialNoStr)
        Assert.Equal(4, random.ReturnKeyCount)
        ' 14 was sent as p_DoubleRowNo and must come back unchanged.
        Assert.Equal(14L, StandIn.RefusedStatus(Of ActivationKeyDataInDataTable_DoubleCheckCompletedEventArgs)(all, "ActivationKeyDataInDataTable_DoubleCheck").p_DoubleRowNo)
    End Function
End Class
