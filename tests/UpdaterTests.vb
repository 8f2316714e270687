''' <summary>
''' The vendor's web-service stand-in (stubs/WebService) on a free localhost port, with the updater's
''' setting updater_FHWebservice_WebService pointed at it, as updater.exe.config does for port 8731.
''' </summary>
Public Class VendorServiceFixture
    Implements IDisposable

    ''' <summary>
    ''' Every UpdaterTests test shares this one server through the class fixture, and the tests
    ''' expect the three version strings given to its constructor.
    ''' </summary>
    Public ReadOnly Server As VendorService.Server

    Public Sub New()
        ' The three strings are, in order, what GetUpdateVersion, GetClassicUpdateVersion and
        ' UpdateVersion are asserted to return. The setting is written after Start, so each
        ' WebService made later takes Server.Url as its Url, as ServiceUrlAndCredentials checks.
        Server = New VendorService.Server(FreePort(), "10.2.0.0", "2007.9.1", "1.1.0.0")
        Server.Start()
        Global.mupdater.My.MySettings.Default("updater_FHWebservice_WebService") = Server.Url
    End Sub

    ''' <summary>
    ''' Port 0 lets the system pick an unused loopback port. Stopping the listener frees it again,
    ''' so the number names a port with nothing listening, which UnreachableServiceFailsSyncAndAsync
    ''' relies on.
    ''' </summary>
    Public Shared Function FreePort() As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        FreePort = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Stop()
    End Sub
End Class

''' <summary>The updater's web-service client (mupdater.FHWebservice.WebService of Updater.exe) against the stand-in.</summary>
Public Class UpdaterTests
    Implements IClassFixture(Of VendorServiceFixture)

    Private ReadOnly Service As VendorServiceFixture

    ''' <summary>
    ''' xUnit hands every test in this class the same fixture instance, so the server starts once
    ''' for the class.
    ''' </summary>
    Public Sub New(ByVal fixture As VendorServiceFixture)
        Service = fixture
    End Sub

    ''' <summary>Waits for the one Completed event that an *Async call raises and hands back its arguments.</summary>
    Private Shared Function Completion(Of T As ComponentModel.AsyncCompletedEventArgs)(ByVal start As Action(Of Action(Of T))) As T
        ' start receives a callback that the test wires to the proxy's Completed event before it
        ' begins the call. The callback stores the arguments and signals. WaitOne gives up after
        ' 20 seconds, so a call that never completes fails the test instead of hanging it.
        Dim done As New Threading.ManualResetEvent(False)
        Dim args As T = Nothing
        start(Sub(e)
                  args = e
                  done.Set()
              End Sub)
        Assert.True(done.WaitOne(20000), "no Completed event")
        Return args
    End Function

    <Fact>
    Public Sub GetUpdateVersion()
        Dim ws As New mupdater.FHWebservice.WebService
        ' The synchronous call is checked first. The async call then passes "check" as its user
        ' state, which must come back unchanged in e.UserState.
        Assert.Equal("10.2.0.0", ws.GetUpdateVersion())
        Dim e = Completion(Of mupdater.FHWebservice.GetUpdateVersionCompletedEventArgs)(
            Sub(handler)
                AddHandler ws.GetUpdateVersionCompleted, Sub(s, a) handler(a)
                ws.GetUpdateVersionAsync("check")
            End Sub)
        Assert.Equal("check", e.UserState)
        Assert.Equal("10.2.0.0", e.Result)
    End Sub

    <Fact>
    Public Sub GetClassicUpdateVersion()
        Dim ws As New mupdater.FHWebservice.WebService
        Assert.Equal("2007.9.1", ws.GetClassicUpdateVersion())
        Dim e = Completion(Of mupdater.FHWebservice.GetClassicUpdateVersionCompletedEventArgs)(
            Sub(handler)
                AddHandler ws.GetClassicUpdateVersionCompleted, Sub(s, a) handler(a)
                ws.GetClassicUpdateVersionAsync()
            End Sub)
        Assert.Equal("2007.9.1", e.Result)
    End Sub

    <Fact>
    Public Sub UpdateVersion()
        Dim ws As New mupdater.FHWebservice.WebService
        Assert.Equal("1.1.0.0", ws.UpdateVersion())
        Dim e = Completion(Of mupdater.FHWebservice.UpdateVersionCompletedEventArgs)(
            Sub(handler)
                AddHandler ws.UpdateVersionCompleted, Sub(s, a) handler(a)
                ws.UpdateVersionAsync()
            End Sub)
        Assert.Equal("1.1.0.0", e.Result)
    End Sub

    <Fact>
    Public Sub UnlockIsRefused()
        Dim ws As New mupdater.FHWebservice.WebService
        Dim message As String = ""
        Dim info As mupdater.FHWebservice.Info = ws.Unlock(123456, "Test User", "", message)
        Assert.Equal(mupdater.FHWebservice.iEdition.INVALID, info.Edition)
        Assert.Contains("123456", message)
        Dim e = Completion(Of mupdater.FHWebservice.UnlockCompletedEventArgs)(
            Sub(handler)
                AddHandler ws.UnlockCompleted, Sub(s, a) handler(a)
                ' The async form takes no message back, so the refusal text is read from the
                ' arguments' Exception member instead.
                ws.UnlockAsync(654321, "Test User", "Company", "")
            End Sub)
        Assert.Equal(mupdater.FHWebservice.iEdition.INVALID, e.Result.Edition)
        Assert.Contains("654321", e.Exception)
    End Sub

    <Fact>
    Public Sub CancelPendingCall()
        ' A listener that takes the connection and never answers keeps the call pending.
        Dim silent As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        silent.Start()
        Try
            Dim ws As New mupdater.FHWebservice.WebService
            ws.Url = "http://localhost:" & CType(silent.LocalEndpoint, Net.IPEndPoint).Port & "/WebService.asmx"
            Dim token As New Object
            Dim e = Completion(Of mupdater.FHWebservice.GetUpdateVersionCompletedEventArgs)(
                Sub(handler)
                    AddHandler ws.GetUpdateVersionCompleted, Sub(s, a) handler(a)
                    ws.GetUpdateVersionAsync(token)
                    ' The listener never answers, so the call is still pending when CancelAsync is
                    ' called with the same token. The cancellation is what raises Completed.
                    ws.CancelAsync(token)
                End Sub)
            Assert.True(e.Cancelled)
            Assert.Same(token, e.UserState)
            ' Reading Result from cancelled completion arguments throws InvalidOperationException
            ' rather than returning a value.
            Assert.Throws(Of InvalidOperationException)(Function() e.Result)
        Finally
            silent.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub ServiceUrlAndCredentials()
        Dim ws As New mupdater.FHWebservice.WebService
        Assert.Equal(Service.Server.Url, ws.Url)
        ' The default Url asks for default credentials. Moving to another host clears that, unless
        ' UseDefaultCredentials was set explicitly first, as the second proxy shows.
        Assert.True(ws.UseDefaultCredentials)
        ws.Url = "http://www.vendor.example/WebService.asmx"
        Assert.False(ws.UseDefaultCredentials)
        ws = New mupdater.FHWebservice.WebService
        ws.UseDefaultCredentials = True
        ws.Url = "http://www.vendor.example/WebService.asmx"
        Assert.True(ws.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub UnreachableServiceFailsSyncAndAsync()
        Dim ws As New mupdater.FHWebservice.WebService
        ' FreePort returns a port that nobody listens on, so both the synchronous and the
        ' asynchronous call are refused.
        ws.Url = "http://localhost:" & VendorServiceFixture.FreePort() & "/WebService.asmx"
        Assert.Throws(Of Net.WebException)(Function() ws.GetUpdateVersion())
        Dim e = Completion(Of mupdater.FHWebservice.GetUpdateVersionCompletedEventArgs)(
            Sub(handler)
                AddHandler ws.GetUpdateVersionCompleted, Sub(s, a) handler(a)
                ws.GetUpdateVersionAsync()
            End Sub)
        Assert.IsType(Of Net.WebException)(e.Error)
        ' Result rethrows the stored error wrapped in a TargetInvocationException, while e.Error
        ' holds the WebException itself.
        Assert.Throws(Of Reflection.TargetInvocationException)(Function() e.Result)
    End Sub
End Class
