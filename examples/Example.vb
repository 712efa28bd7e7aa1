' A short program using the library: one call made synchronously, one asynchronously, against
' the service at the address in its setting (the licence server stand-in, started as the
' README says).
Module Example

    Private ReadOnly completed As New System.Threading.ManualResetEvent(False)

    Sub Main()
        Dim service As New Service()
        Console.WriteLine("Service at " & service.Url)

        Dim errMsg As String = Nothing
        Dim result As Integer = service.WebActive("P0001", "S0001", "00-11-22-33-44-55", "CPU0001", errMsg)
        Console.WriteLine("WebActive returned " & result & "; ErrMsg: " & errMsg)

        AddHandler service.GetExpirationDateFromKeyRecordCompleted, AddressOf ExpirationDateRead
        service.GetExpirationDateFromKeyRecordAsync("P0001", "S0001", Nothing, 1, New Date(2027, 3, 31), "P0001/S0001")
        completed.WaitOne()
    End Sub

    Private Sub ExpirationDateRead(ByVal sender As Object, ByVal e As GetExpirationDateFromKeyRecordCompletedEventArgs)
        If e.Error IsNot Nothing Then
            Console.WriteLine("GetExpirationDateFromKeyRecord failed: " & e.Error.Message)
        ElseIf e.Cancelled Then
            Console.WriteLine("GetExpirationDateFromKeyRecord was cancelled")
        Else
            Console.WriteLine("GetExpirationDateFromKeyRecord for " & CStr(e.UserState) & " returned " & e.Result & "; ErrMsg: " & e.ErrMsg)
            Console.WriteLine("  b_UseExpirationDate: " & e.b_UseExpirationDate & "; b_ExpirationDate: " & e.b_ExpirationDate.Value.ToString("yyyy-MM-dd"))
        End If
        completed.Set()
    End Sub
End Module
