Public Class ServiceTests

    <Fact>
    Public Sub DefaultCredentialsFollowTheAddressUntilTheCallerSetsThem()
        Dim service As New Service()
        Assert.Equal("http://localhost:8731/Service.asmx", service.Url)
        Assert.True(service.UseDefaultCredentials)
        service.Url = "http://example.invalid/Service.asmx"
        Assert.False(service.UseDefaultCredentials)

        Dim chosen As New Service()
        chosen.UseDefaultCredentials = True
        chosen.Url = "http://example.invalid/Service.asmx"
        Assert.True(chosen.UseDefaultCredentials)
    End Sub
End Class
