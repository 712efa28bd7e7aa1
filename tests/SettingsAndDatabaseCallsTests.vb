''' <summary>
''' Checks that settings, password, form and database calls complete refused, and that their
''' by-reference values come back as sent. Calls whose Result is not an Integer status, such as the
''' Boolean ones, are checked with Refused and their Result compared with the type's default.
''' </summary>
Public Class SettingsAndDatabaseCallsTests

    <Fact>
    Public Async Function SettingsAndCheckCallsCompleteRefused() As Task
        Dim service As Service = StandIn.NewService()
        Dim calls As New StandIn()
        AddHandler service.WaiFileReadCompleted, AddressOf calls.Completed
        AddHandler service.EURegistryInfoAndDBInfoCheckCompleted, AddressOf calls.Completed
        AddHandler service.KakuninPasswor_CheckCompleted, AddressOf calls.Completed
        AddHandler service.chkFormInputCompleted, AddressOf calls.Completed
        ' 5000000000 exceeds the Integer range, so it checks that a Long comes back without
        ' narrowing.
        service.WaiFileReadAsync(1, "Data Source=db", "secret", 5000000000L, 7, 9, "WaiFileRead")
        service.EURegistryInfoAndDBInfoCheckAsync("sent", "EURegistryInfoAndDBInfoCheck")
        service.KakuninPasswor_CheckAsync("password", "KakuninPasswor_Check")
        service.chkFormInputAsync("sent", "chkFormInput")
        Dim all = Await calls.WaitFor(4)

        Dim wai = StandIn.Refused(Of WaiFileReadCompletedEventArgs)(all, "WaiFileRead")
        ' With no result element in the answer, a Boolean Result comes back False.
        Assert.False(wai.Result)
        ' Every tmp_ value sent is echoed back unchanged: 1, the connection string, the password
        ' text, 5000000000, 7 and 9.
        Assert.Equal(1, wai.tmp_DatabaseConnectstringSelectFlag)
        Assert.Equal("Data Source=db", wai.tmp_ConnectionString)
        Assert.Equal("secret", wai.tmp_WebServiceCheckPassword)
        Assert.Equal(5000000000L, wai.tmp_NR2LicenseTotalCount)
        Assert.Equal(7, wai.tmp_ProductIdNumberOfDigits)
        Assert.Equal(9, wai.tmp_SerialNoNumberOfDigits)
        StandIn.RefusedStatus(Of EURegistryInfoAndDBInfoCheckCompletedEventArgs)(all, "EURegistryInfoAndDBInfoCheck")
        ' Only Result is checked for the password call; it comes back 0.
        Assert.Equal(0, StandIn.Refused(Of KakuninPasswor_CheckCompletedEventArgs)(all, "KakuninPasswor_Check").Result)
        Dim form = StandIn.Refused(Of chkFormInputCompletedEventArgs)(all, "chkFormInput")
        Assert.False(form.Result)
        ' The server fills Msg as well as ErrMsg with the refusal, so the form-input message
        ' carries it.
        Assert.Equal(StandIn.Refusal("chkFormInput"), form.Msg)
    End Function

    <Fact>
    Public Async Function DatabaseCallsCompleteRefused() As Task
        Dim service As Service = StandIn.NewService()
        Dim calls As New StandIn()
        ' All six database events feed the one StandIn; their UserStates are the operation names,
        ' so RefusedStatus can match them.
        AddHandler service.ConnectCheckCompleted, AddressOf calls.Completed
        AddHandler service.PresenceCheckOfDatabaseCompleted, AddressOf calls.Completed
        AddHandler service.PresenceCheckOfDataTableCompleted, AddressOf calls.Completed
        AddHandler service.CreateTableCompleted, AddressOf calls.Completed
        AddHandler service.AddSampleDataCompleted, AddressOf calls.Completed
        AddHandler service.CheckLicenseOfKeyTableCompleted, AddressOf calls.Completed
        service.ConnectCheckAsync("sent", "ConnectCheck")
        service.PresenceCheckOfDatabaseAsync("sent", "PresenceCheckOfDatabase")
        ' 42 is sent by reference and expected back as DataRecordCount.
        service.PresenceCheckOfDataTableAsync("sent", 42L, "PresenceCheckOfDataTable")
        service.CreateTableAsync("sent", "CreateTable")
        service.AddSampleDataAsync("sent", "AddSampleData")
        service.CheckLicenseOfKeyTableAsync("sent", "CheckLicenseOfKeyTable")
        ' Six handlers and six calls, so six completions are awaited.
        Dim all = Await calls.WaitFor(6)

        StandIn.RefusedStatus(Of ConnectCheckCompletedEventArgs)(all, "ConnectCheck")
        StandIn.RefusedStatus(Of PresenceCheckOfDatabaseCompletedEventArgs)(all, "PresenceCheckOfDatabase")
        Assert.Equal(42L, StandIn.RefusedStatus(Of PresenceCheckOfDataTableCompletedEventArgs)(all, "PresenceCheckOfDataTable").DataRecordCount)
        StandIn.RefusedStatus(Of CreateTableCompletedEventArgs)(all, "CreateTable")
        StandIn.RefusedStatus(Of AddSampleDataCompletedEventArgs)(all, "AddSampleData")
        StandIn.RefusedStatus(Of CheckLicenseOfKeyTableCompletedEventArgs)(all, "CheckLicenseOfKeyTable")
    End Function
End Class
