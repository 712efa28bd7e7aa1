''' <summary>
''' Checks two behaviours of Service itself: how UseDefaultCredentials tracks Url, and how Discover
''' reads a discovery document and moves Url to the SOAP address it names.
''' </summary>
Public Class ServiceTests

    <Fact>
    Public Sub DefaultCredentialsFollowTheAddressUntilTheCallerSetsThem()
        Dim service As New Service()
        Assert.Equal("http://localhost:8731/Service.asmx", service.Url)
        Assert.True(service.UseDefaultCredentials)
        ' Changing Url to another host clears UseDefaultCredentials when the caller has not set
        ' it; the second service shows that an explicit True survives the change.
        service.Url = "http://example.invalid/Service.asmx"
        Assert.False(service.UseDefaultCredentials)

        Dim chosen As New Service()
        chosen.UseDefaultCredentials = True
        chosen.Url = "http://example.invalid/Service.asmx"
        Assert.True(chosen.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Async Function DiscoverFindsTheServiceBindingAndMovesToItsAddress() As Task
        Dim port As Integer = ActivationCallsTests.FreePort()
        Dim address As String = "http://localhost:" & port & "/Service.asmx"
        Dim disco As New HttpListener()
        disco.Prefixes.Add("http://localhost:" & port & "/")
        disco.Start()
        Try
            Dim service As New Service()
            service.Url = address & "?disco"
            ' Discover waits on the request, so it runs on its own task while the test answers
            ' through the listener.
            Dim discovering As Task = Task.Run(Sub() service.Discover())
            Dim context As HttpListenerContext = Await disco.GetContextAsync()
            ' The document names the ServiceSoap binding in the tempuri.org namespace and the
            ' address without ?disco, which Url must take.
            Dim document As Byte() = Text.Encoding.UTF8.GetBytes("<discovery xmlns=""http://schemas.xmlsoap.org/disco/"">" &
                "<soap address=""" & address & """ xmlns:q1=""http://tempuri.org/"" binding=""q1:ServiceSoap"" xmlns=""http://schemas.xmlsoap.org/disco/soap/"" /></discovery>")
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(document, 0, document.Length)
            context.Response.Close()
            Await discovering
            Assert.Equal(address, service.Url)
        Finally
            disco.Close()
        End Try
    End Function
End Class
