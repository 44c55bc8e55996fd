' Starts the device stand-in from stubs/ on a free port of 127.0.0.1, with the stand-in's own options.
Friend Class StandIn
    Implements IDisposable
    Public ReadOnly Port As Integer = FreePort()
    Private ReadOnly program As Process

    Sub New(Optional ByVal options As String = "")
        Dim exe As String = IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "DeviceStandIn.exe")
        program = New Process With {.StartInfo = New ProcessStartInfo("mono", """" & exe & """ " & Port & " " & options) With {.UseShellExecute = False, .RedirectStandardOutput = True}}
        Dim listening As New ManualResetEvent(False)
        AddHandler program.OutputDataReceived, Sub(s, e) listening.Set()
        program.Start()
        program.BeginOutputReadLine()
        Assert.IsTrue(listening.WaitOne(10000), "the stand-in did not start")
    End Sub

    ' A SolnoTia created on the host's UI thread, connected to this stand-in after its FirstConnect.
    Function Connect(Optional ByVal daltalin As SolnoTia = Nothing) As SolnoTia
        If daltalin Is Nothing Then daltalin = OnUi(Function() New SolnoTia())
        Dim connected As New ManualResetEvent(False)
        AddHandler daltalin.FirstConnect, Sub() connected.Set()
        Assert.IsTrue(OnUi(Function() daltalin.Connect("127.0.0.1", Port)))
        Assert.IsTrue(connected.WaitOne(5000), "no FirstConnect")
        Return daltalin
    End Function

    ' Connects and waits for the first status, which tells NewIP.
    Function ConnectUntilStatus() As SolnoTia
        Dim daltalin As SolnoTia = Connect()
        Dim status As New ManualResetEvent(False)
        AddHandler daltalin.DuringConnected, Sub() status.Set()
        Assert.IsTrue(status.WaitOne(5000), "no status")
        Return daltalin
    End Function

    ' Arms the watchdog through the named TIMEOUT_INTERVAL_AND_CHANNEL_* call, loses the line so that no ping
    ' comes, stops the pings, waits until the watchdog trips and connects again.
    Sub Trip(ByVal daltalin As SolnoTia, ByVal method As String, ByVal interval As Byte, ByVal fallback() As Byte)
        OnUiDo(Sub() CallByName(daltalin, method, CallType.Method, New Object() {interval}.Concat(fallback.Cast(Of Object)()).ToArray()))
        Assert.IsTrue(OnUi(Function() daltalin.Disconnect()))
        OnUiDo(Sub() daltalin.TIMEOUT_DISABLE())
        Thread.Sleep(interval * 20 + 500)
        Connect(daltalin)
    End Sub

    Shared Function FreePort() As Integer
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
    End Function

    ' Ends the stand-in: the device closes the line.
    Sub Dispose() Implements IDisposable.Dispose
        If Not program.HasExited Then program.Kill()
        program.WaitForExit()
    End Sub
End Class
