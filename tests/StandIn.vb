''' <summary>
''' Starts the licence server stand-in once, at the address in the service's setting, and
''' collects the XxxCompleted args of the calls made against it.
''' </summary>
Friend Class StandIn

    Private ReadOnly arrived As New Dictionary(Of Object, AsyncCompletedEventArgs)

    Private ReadOnly signal As New System.Threading.SemaphoreSlim(0)

    Shared Sub New()
        LicenceServer.LicenceServerStandIn.Start(New Uri(New Service().Url).GetLeftPart(UriPartial.Authority) & "/")
    End Sub

    ''' <summary>A Service at the setting's address, with the stand-in listening there.</summary>
    Friend Shared Function NewService() As Service
        Return New Service()
    End Function

    ''' <summary>Handles any XxxCompleted event: the args are kept under their UserState.</summary>
    Friend Sub Completed(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
        SyncLock arrived
            arrived.Add(e.UserState, e)
        End SyncLock
        signal.Release()
    End Sub

    ''' <summary>Waits for count completions and returns all the args, by UserState.</summary>
    Friend Async Function WaitFor(ByVal count As Integer) As Task(Of Dictionary(Of Object, AsyncCompletedEventArgs))
        For i As Integer = 1 To count
            Assert.True(Await signal.WaitAsync(TimeSpan.FromSeconds(30)), "a call did not complete")
        Next
        Return arrived
    End Function

    ''' <summary>Checks the args of a refused call: its own type, no error, not cancelled, UserState handed through.</summary>
    Friend Shared Function Refused(Of T As AsyncCompletedEventArgs)(ByVal all As Dictionary(Of Object, AsyncCompletedEventArgs), ByVal operation As String) As T
        Dim args As T = Assert.IsType(Of T)(all(operation))
        Assert.Null(args.Error)
        Assert.False(args.Cancelled)
        Assert.Equal(operation, args.UserState)
        Return args
    End Function

    ''' <summary>As Refused, and for an Integer Result with ErrMsg: Result 0, ErrMsg the refusal.</summary>
    Friend Shared Function RefusedStatus(Of T As AsyncCompletedEventArgs)(ByVal all As Dictionary(Of Object, AsyncCompletedEventArgs), ByVal operation As String) As T
        Dim args As Object = Refused(Of T)(all, operation)
        Assert.Equal(0, CInt(args.Result))
        Assert.Equal(Refusal(operation), CStr(args.ErrMsg))
        Return CType(args, T)
    End Function

    Friend Shared Function Refusal(ByVal operation As String) As String
        Return "The licence server refused " & operation & "."
    End Function
End Class
