Public Class SettingsAndDatabaseCallsTests

    <Fact>
    Public Async Function SettingsAndCheckCallsCompleteRefused() As Task
        Dim service As Service = StandIn.NewService()
        Dim calls As New StandIn()
        AddHandler service.WaiFileReadCompleted, AddressOf calls.Completed
        AddHandler service.EURegistryInfoAndDBInfoCheckCompleted, AddressOf calls.Completed
        AddHandler service.KakuninPasswor_CheckCompleted, AddressOf calls.Completed
        AddHandler service.chkFormInputCompleted, AddressOf calls.Completed
        service.WaiFileReadAsync(1, "Data Source=db", "secret", 5000000000L, 7, 9, "WaiFileRead")
        service.EURegistryInfoAndDBInfoCheckAsync("sent", "EURegistryInfoAndDBInfoCheck")
        service.KakuninPasswor_CheckAsync("password", "KakuninPasswor_Check")
        service.chkFormInputAsync("sent", "chkFormInput")
        Dim all = Await calls.WaitFor(4)

        Dim wai = StandIn.Refused(Of WaiFileReadCompletedEventArgs)(all, "WaiFileRead")
        Assert.False(wai.Result)
        Assert.Equal(1, wai.tmp_DatabaseConnectstringSelectFlag)
        Assert.Equal("Data Source=db", wai.tmp_ConnectionString)
        Assert.Equal("secret", wai.tmp_WebServiceCheckPassword)
        Assert.Equal(5000000000L, wai.tmp_NR2LicenseTotalCount)
        Assert.Equal(7, wai.tmp_ProductIdNumberOfDigits)
        Assert.Equal(9, wai.tmp_SerialNoNumberOfDigits)
        Dim registry = StandIn.Refused(Of EURegistryInfoAndDBInfoCheckCompletedEventArgs)(all, "EURegistryInfoAndDBInfoCheck")
        Assert.Equal(0, registry.Result)
        Assert.Equal(StandIn.Refusal("EURegistryInfoAndDBInfoCheck"), registry.ErrMsg)
        Assert.Equal(0, StandIn.Refused(Of KakuninPasswor_CheckCompletedEventArgs)(all, "KakuninPasswor_Check").Result)
        Dim form = StandIn.Refused(Of chkFormInputCompletedEventArgs)(all, "chkFormInput")
        Assert.False(form.Result)
        Assert.Equal(StandIn.Refusal("chkFormInput"), form.Msg)
    End Function

    <Fact>
    Public Async Function DatabaseCallsCompleteRefused() As Task
        Dim service As Service = StandIn.NewService()
        Dim calls As New StandIn()
        AddHandler service.ConnectCheckCompleted, AddressOf calls.Completed
        AddHandler service.PresenceCheckOfDatabaseCompleted, AddressOf calls.Completed
        AddHandler service.PresenceCheckOfDataTableCompleted, AddressOf calls.Completed
        AddHandler service.CreateTableCompleted, AddressOf calls.Completed
        AddHandler service.AddSampleDataCompleted, AddressOf calls.Completed
        AddHandler service.CheckLicenseOfKeyTableCompleted, AddressOf calls.Completed
        service.ConnectCheckAsync("sent", "ConnectCheck")
        service.PresenceCheckOfDatabaseAsync("sent", "PresenceCheckOfDatabase")
        service.PresenceCheckOfDataTableAsync("sent", 42L, "PresenceCheckOfDataTable")
        service.CreateTableAsync("sent", "CreateTable")
        service.AddSampleDataAsync("sent", "AddSampleData")
        service.CheckLicenseOfKeyTableAsync("sent", "CheckLicenseOfKeyTable")
        Dim all = Await calls.WaitFor(6)

        Dim connect = StandIn.Refused(Of ConnectCheckCompletedEventArgs)(all, "ConnectCheck")
        Assert.Equal(0, connect.Result)
        Assert.Equal(StandIn.Refusal("ConnectCheck"), connect.ErrMsg)
        Dim database = StandIn.Refused(Of PresenceCheckOfDatabaseCompletedEventArgs)(all, "PresenceCheckOfDatabase")
        Assert.Equal(0, database.Result)
        Assert.Equal(StandIn.Refusal("PresenceCheckOfDatabase"), database.ErrMsg)
        Dim table = StandIn.Refused(Of PresenceCheckOfDataTableCompletedEventArgs)(all, "PresenceCheckOfDataTable")
        Assert.Equal(0, table.Result)
        Assert.Equal(StandIn.Refusal("PresenceCheckOfDataTable"), table.ErrMsg)
        Assert.Equal(42L, table.DataRecordCount)
        Dim created = StandIn.Refused(Of CreateTableCompletedEventArgs)(all, "CreateTable")
        Assert.Equal(0, created.Result)
        Assert.Equal(StandIn.Refusal("CreateTable"), created.ErrMsg)
        Dim sample = StandIn.Refused(Of AddSampleDataCompletedEventArgs)(all, "AddSampleData")
        Assert.Equal(0, sample.Result)
        Assert.Equal(StandIn.Refusal("AddSampleData"), sample.ErrMsg)
        Dim licence = StandIn.Refused(Of CheckLicenseOfKeyTableCompletedEventArgs)(all, "CheckLicenseOfKeyTable")
        Assert.Equal(0, licence.Result)
        Assert.Equal(StandIn.Refusal("CheckLicenseOfKeyTable"), licence.ErrMsg)
    End Function
End Class
