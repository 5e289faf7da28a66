Option Strict Off
Option Explicit On

Imports Xunit

Public Class ClientTests
    
    ''' <summary>The address comes from the settings, and default credentials follow it until the caller sets them.</summary>
    <Fact>
    Public Sub TakesTheSettingsAddressAndItsDefaultCredentials()
        ' A new client is expected to start at the settings address with default credentials
        ' already on.
        Dim client As New IMyrddinWSservice()
        Assert.Equal("http://localhost:8080/soap/", client.Url)
        Assert.True(client.UseDefaultCredentials)
        client.Url = "http://127.0.0.1:8080/soap/"
        Assert.False(client.UseDefaultCredentials)
        
        ' Once the caller has set UseDefaultCredentials itself, a later Url change is expected to
        ' leave that choice alone.
        Dim chosen As New IMyrddinWSservice()
        chosen.UseDefaultCredentials = True
        chosen.Url = "http://127.0.0.1:8080/soap/"
        Assert.True(chosen.UseDefaultCredentials)
    End Sub
    
    <Fact>
    Public Sub CountsLocalhostInAnyCaseFromPort1024AsLocal()
        Dim client As New IMyrddinWSservice()
        ' The host is matched without regard to case, and 1024 is the lowest port still treated as
        ' local, while 1023 falls outside.
        client.Url = "http://LOCALHOST:1024/soap/"
        Assert.True(client.UseDefaultCredentials)
        client.Url = "http://localhost:1023/soap/"
        Assert.False(client.UseDefaultCredentials)
    End Sub
    
    <Fact>
    Public Sub ReportsAFailedCallByExceptionOrInError()
        Dim client As New IMyrddinWSservice()
        ' A port just probed as free has no listener, so the connection is refused and the
        ' synchronous call is expected to throw WebException.
        client.Url = "http://localhost:" & StandInFixture.FreePort() & "/soap/"
        Assert.Throws(Of System.Net.WebException)(Function() client.GetPatDets_Caseno("1"))
        
        Dim done As New System.Threading.ManualResetEvent(False)
        Dim args As GetPatDets_CasenoCompletedEventArgs = Nothing
        AddHandler client.GetPatDets_CasenoCompleted, Sub(sender As Object, e As GetPatDets_CasenoCompletedEventArgs)
                                                          args = e
                                                          done.Set()
                                                      End Sub
        client.GetPatDets_CasenoAsync("1")
        ' The asynchronous form reports the failure through the Completed event's Error instead of
        ' throwing, and reading Result is expected to throw; the 30 second wait makes the test
        ' fail rather than hang.
        Assert.True(done.WaitOne(30000))
        Assert.IsType(Of System.Net.WebException)(args.Error)
        Assert.Throws(Of System.Reflection.TargetInvocationException)(Function() args.Result)
    End Sub
    
    <Fact>
    Public Sub CancelsAPendingCallByItsUserState()
        ' This listener accepts connections but never reads or answers, so the call stays pending
        ' long enough for CancelAsync to reach it by its state object.
        Dim silent As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
        silent.Start()
        Try
            Dim client As New IMyrddinWSservice()
            client.Url = "http://127.0.0.1:" & CType(silent.LocalEndpoint, System.Net.IPEndPoint).Port & "/soap/"
            Dim state As New Object()
            Dim done As New System.Threading.ManualResetEvent(False)
            Dim args As GetAlertsCompletedEventArgs = Nothing
            AddHandler client.GetAlertsCompleted, Sub(sender As Object, e As GetAlertsCompletedEventArgs)
                                                      args = e
                                                      done.Set()
                                                  End Sub
            client.GetAlertsAsync("1", state)
            client.CancelAsync(state)
            Assert.True(done.WaitOne(30000))
            Assert.True(args.Cancelled)
        Finally
            silent.Stop()
        End Try
    End Sub
End Class
