''' <summary>
''' Checks that expiration-date and look-up calls complete refused and that every by-reference value
''' they send comes back unchanged in their completion args. Distinct values per call, such as
''' counts 5 and 6 or dates in different years, show that each args object holds its own call's
''' answer rather than another's.
''' </summary>
Public Class ExpirationAndLookUpCallsTests

    <Fact>
    Public Async Function ExpirationDateCallsCompleteRefused() As Task
        Dim service As Service = StandIn.NewService()
        Dim calls As New StandIn()
        AddHandler service.GetExpirationDateFromKeyRecordCompleted, AddressOf calls.Completed
        AddHandler service.ActivationKeyTableGetExpirationDateCompleted, AddressOf calls.Completed
        AddHandler service.ActivationKeyChangeExpirationDateCompleted, AddressOf calls.Completed
        service.GetExpirationDateFromKeyRecordAsync("P1", "S1", "sent", 1, New Date(2027, 3, 31), "GetExpirationDateFromKeyRecord")
        ' Nothing sent as the expiration date comes back as Nothing, as the assert on
        ' p_ExpirationDate expects.
        service.ActivationKeyTableGetExpirationDateAsync("P1", "S1", "sent", 2, Nothing, "ActivationKeyTableGetExpirationDate")
        service.ActivationKeyChangeExpirationDateAsync("P1", "S1", 1, New Date(2028, 1, 1), "sent", "ActivationKeyChangeExpirationDate")
        Dim all = Await calls.WaitFor(3)

        ' RefusedStatus checks Result 0 and ErrMsg; the asserts after it check the echoed
        ' by-reference values, here 1 and 2027-03-31.
        Dim record = StandIn.RefusedStatus(Of GetExpirationDateFromKeyRecordCompletedEventArgs)(all, "GetExpirationDateFromKeyRecord")
        Assert.Equal(CByte(1), record.b_UseExpirationDate)
        Assert.Equal(Of Date?)(New Date(2027, 3, 31), record.b_ExpirationDate)
        Dim table = StandIn.RefusedStatus(Of ActivationKeyTableGetExpirationDateCompletedEventArgs)(all, "ActivationKeyTableGetExpirationDate")
        Assert.Equal(CByte(2), table.p_UseExpirationDate)
        Assert.Null(table.p_ExpirationDate)
        StandIn.RefusedStatus(Of ActivationKeyChangeExpirationDateCompletedEventArgs)(all, "ActivationKeyChangeExpirationDate")
    End Function

    <Fact>
    Public Async Function LookUpCallsCompleteRefused() As Task
        Dim service As Service = StandIn.NewService()
        Dim calls As New StandIn()
        AddHandler service.SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoCompleted, AddressOf calls.Completed
        AddHandler service.SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2Completed, AddressOf calls.Completed
        AddHandler service.GetProdictIDAndSerialNoByExternalLinkKeyCompleted, AddressOf calls.Completed
        AddHandler service.GetFreeItem1To5ByProductIDAndSerialNoCompleted, AddressOf calls.Completed
        ' UserState is Search, not the operation name, so these args are checked with Refused and
        ' the ErrMsg assert spells out the full operation name, which the refusal text takes from
        ' the request element.
        service.SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoAsync("P1", "S1", "M1", "C1", "sent", "ID1", "KEY1", 5, Nothing, "Search")
        ' The second search sends three more by-reference values, a start date, use flag 3 and an
        ' expiration date, each asserted below.
        service.SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2Async("P2", "S2", "M2", "C2", "sent", "ID2", "KEY2", 6, New Date(2026, 1, 2), 3, New Date(2027, 4, 5), "Search2")
        service.GetProdictIDAndSerialNoByExternalLinkKeyAsync("LINK", "sent", "P1-S1", 8, "GetProdictIDAndSerialNoByExternalLinkKey")
        service.GetFreeItem1To5ByProductIDAndSerialNoAsync("P1", "S1", "sent", "F1", "F2", "F3", "F4", "F5", "GetFreeItem1To5ByProductIDAndSerialNo")
        Dim all = Await calls.WaitFor(4)

        Dim search = StandIn.Refused(Of SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoCompletedEventArgs)(all, "Search")
        ' Result comes back 0 because the answer carries no result element.
        Assert.Equal(0, search.Result)
        Assert.Equal(StandIn.Refusal("SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo"), search.ErrMsg)
        Assert.Equal("ID1", search.p_CertificationID)
        Assert.Equal("KEY1", search.p_LicenseKey)
        Assert.Equal(5, search.p_CertificationFlag)
        ' Nothing sent as the start date stays Nothing; the second search sends a real date and
        ' gets it back.
        Assert.Null(search.StartCertificationDateTime)
        Dim search2 = StandIn.Refused(Of SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2CompletedEventArgs)(all, "Search2")
        Assert.Equal(0, search2.Result)
        Assert.Equal(StandIn.Refusal("SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2"), search2.ErrMsg)
        Assert.Equal("ID2", search2.p_CertificationID)
        Assert.Equal("KEY2", search2.p_LicenseKey)
        Assert.Equal(6, search2.p_CertificationFlag)
        Assert.Equal(Of Date?)(New Date(2026, 1, 2), search2.StartCertificationDateTime)
        Assert.Equal(CByte(3), search2.b_UseExpirationDate)
        Assert.Equal(Of Date?)(New Date(2027, 4, 5), search2.b_ExpirationDate)
        Dim link = StandIn.RefusedStatus(Of GetProdictIDAndSerialNoByExternalLinkKeyCompletedEventArgs)(all, "GetProdictIDAndSerialNoByExternalLinkKey")
        ' P1-S1 and 8 are the values sent, so the link call's outputs are simply echoed.
        Assert.Equal("P1-S1", link.ReturnProductIDAndSerialNo)
        Assert.Equal(8, link.ReturnProductIDAndSerialNoCount)
        Dim free = StandIn.RefusedStatus(Of GetFreeItem1To5ByProductIDAndSerialNoCompletedEventArgs)(all, "GetFreeItem1To5ByProductIDAndSerialNo")
        ' Comparing as one array checks that the five free items came back in order, not just
        ' present.
        Assert.Equal({"F1", "F2", "F3", "F4", "F5"}, {free.ReturnFreeItem1, free.ReturnFreeItem2, free.ReturnFreeItem3, free.ReturnFreeItem4, free.ReturnFreeItem5})
    End Function
End Class
