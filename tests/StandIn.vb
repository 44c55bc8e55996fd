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
