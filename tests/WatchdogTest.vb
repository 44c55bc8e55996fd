''' <summary>
''' Exercises the SolnoTia watchdog. TIMEOUT_INTERVAL_AND_CHANNEL_* arms it with an interval and
''' fallback bytes, pings keep it from tripping, and TIMEOUT_DISABLE turns it off. The tests cover
''' arming it again while it is active, enabling it again right after a disable, pings pausing while
''' disconnected, a new connection turning off a watchdog armed by an earlier one, tripping for each
''' model group, and the interval kept after a disable. Calls into SolnoTia run on the UI thread
''' through OnUiDo or OnUi, and results are read from the YM_* properties.
''' </summary>
Public Class WatchdogTest
    <Test>
    Public Sub PingsHoldTheWatchdogAndDisableTurnsItOff()
        Using device As New StandIn()
            Dim daltalin As SolnoTia = device.Connect()
            OnUiDo(Sub() daltalin.TIMEOUT_INTERVAL_AND_CHANNEL_64(27, 1, 2, 3, 4, 5, 6, 7, 8))
            Assert.IsTrue(Eventually(Function() daltalin.YM_TimeOutActive = 1))
            ' Arming again while the watchdog is already active must not throw.
            Assert.DoesNotThrow(Sub() OnUiDo(Sub() daltalin.TIMEOUT_INTERVAL_AND_CHANNEL_64(27, 1, 2, 3, 4, 5, 6, 7, 8)))
            Thread.Sleep(1500)
            ' After 1.5 s of pings nothing has tripped: YM_Parse1 is still "0" rather than the
            ' first fallback byte, 1.
            Assert.AreEqual(0, daltalin.YM_TimeOutTriggered)
            Assert.AreEqual("TimeOut = 0", daltalin.YM_TimeoutStatus)
            Assert.AreEqual("0", daltalin.YM_Parse1)
            ' Enabled again while the cancelled worker still finishes: the pings go on.
            OnUiDo(Sub()
                       ' Disable and re-arm run in one UI call, so they follow each other with no
                       ' gap in between.
                       daltalin.TIMEOUT_DISABLE()
                       daltalin.TIMEOUT_INTERVAL_AND_CHANNEL_64(27, 1, 2, 3, 4, 5, 6, 7, 8)
                   End Sub)
            Thread.Sleep(1500)
            Assert.AreEqual(1, daltalin.YM_TimeOutActive)
            Assert.AreEqual(0, daltalin.YM_TimeOutTriggered)
            OnUiDo(Sub() daltalin.TIMEOUT_DISABLE())
            Assert.IsTrue(Eventually(Function() daltalin.YM_TimeOutActive = 0))
        End Using
    End Sub

    ' A lost line stops the pings without a Disconnected every 100 ms; connected again, they go on.
    <Test>
    Public Sub PingsPauseWhileDisconnectedAndGoOnAfterConnect()
        Using device As New StandIn()
            Dim daltalin As SolnoTia = device.Connect()
            OnUiDo(Sub() daltalin.TIMEOUT_INTERVAL_AND_CHANNEL_64(150, 1, 2, 3, 4, 5, 6, 7, 8))
            Dim disconnects As Integer = 0
            AddHandler daltalin.Disconnected, Sub() Interlocked.Increment(disconnects)
            Assert.IsTrue(OnUi(Function() daltalin.Disconnect()))
            Assert.IsTrue(Eventually(Function() disconnects > 0))
            ' The count is sampled 300 ms after the first Disconnected and again 500 ms later; any
            ' growth would mean the pings kept raising it.
            Thread.Sleep(300)
            Dim seen As Integer = disconnects
            Thread.Sleep(500)
            Assert.AreEqual(seen, disconnects)
            ' Reconnects the same instance, whose watchdog must still be armed and be kept from
            ' tripping for the next 3 s.
            device.Connect(daltalin)
            Thread.Sleep(3000)
            Assert.AreEqual(1, daltalin.YM_TimeOutActive)
            Assert.AreEqual(0, daltalin.YM_TimeOutTriggered)
            OnUiDo(Sub() daltalin.TIMEOUT_DISABLE())
        End Using
    End Sub

    <Test>
    Public Sub ANewHostTurnsOffAWatchdogArmedBeforeItStarted()
        Using device As New StandIn()
            Dim earlier As SolnoTia = device.Connect()
            OnUiDo(Sub() earlier.TIMEOUT_INTERVAL_AND_CHANNEL_64(40, 1, 1, 1, 1, 0, 0, 0, 5))
            Thread.Sleep(300)
            Assert.IsTrue(OnUi(Function() earlier.Disconnect()))
            ' The earlier instance disables only after it has disconnected.
            OnUiDo(Sub() earlier.TIMEOUT_DISABLE())
            Dim daltalin As SolnoTia = device.Connect()
            ' The new connection still sees the watchdog active, so the one armed earlier stayed
            ' on.
            Assert.AreEqual(1, daltalin.YM_TimeOutActive)
            Assert.DoesNotThrow(Sub() OnUiDo(Sub() daltalin.TIMEOUT_DISABLE()))
            Assert.IsTrue(Eventually(Function() daltalin.YM_TimeOutActive = 0))
        End Using
    End Sub

    ' The tripped device's FirstConnect, as each model group lays it out.
    <TestCase(26, "TIMEOUT_INTERVAL_AND_CHANNEL_8", 27, 0, New Byte() {11})>
    <TestCase(31, "TIMEOUT_INTERVAL_AND_CHANNEL_16", 31, 1, New Byte() {11, 12})>
    <TestCase(34, "TIMEOUT_INTERVAL_AND_CHANNEL_32", 36, 2, New Byte() {11, 12, 13, 14})>
    <TestCase(37, "TIMEOUT_INTERVAL_AND_CHANNEL_64", 41, 3, New Byte() {11, 12, 13, 14, 15, 16, 17, 18})>
    <TestCase(45, "TIMEOUT_INTERVAL_AND_CHANNEL_HYBRID8", 46, 4, New Byte() {11})>
    <TestCase(47, "TIMEOUT_INTERVAL_AND_CHANNEL_HYBRID16", 51, 5, New Byte() {11, 12})>
    <TestCase(49, "TIMEOUT_INTERVAL_AND_CHANNEL_HYBRID32", 55, 6, New Byte() {11, 12, 13, 14})>
    Public Sub WithoutPingsItTripsToTheFallbackBytes(ByVal model As Integer, ByVal method As String, ByVal interval As Byte, ByVal secIndex As Integer, ByVal fallback() As Byte)
        Using device As New StandIn("--sequence --model " & model)
            Dim daltalin As SolnoTia = device.Connect()
            device.Trip(daltalin, method, interval, fallback)
            Dim parsed() As String = {daltalin.YM_Parse1, daltalin.YM_Parse2, daltalin.YM_Parse3, daltalin.YM_Parse4, daltalin.YM_Parse5, daltalin.YM_Parse6, daltalin.YM_Parse7, daltalin.YM_Parse8}
            ' Only the first fallback.Length fields are compared: model 31 with {11, 12} checks
            ' that YM_Parse1 is "11" and YM_Parse2 is "12".
            Assert.AreEqual(fallback.Select(Function(b) CStr(b)), parsed.Take(fallback.Length))
            Assert.AreEqual(1, daltalin.YM_TimeOutActive)
            Assert.IsTrue(daltalin.YM_TimeOutChecked)
            ' Each of the seven model groups expects its own YM_SecIndex, 0 through 6 in the order
            ' of the cases.
            Assert.AreEqual(secIndex, daltalin.YM_SecIndex)
            Assert.AreEqual(1, daltalin.YM_TimeOutTriggered)
            Assert.AreEqual("TimeOut = 1", daltalin.YM_TimeoutStatus)
            ' The device is started with --sequence, so the sequence flag is expected on.
            Assert.AreEqual(1, daltalin.YM_ProgrammSequenceAktive)
            Assert.AreEqual("Ethernet relay stand-in ETH-" & model, daltalin.YM_Con_DeviceName)
        End Using
    End Sub

    <Test>
    Public Sub DisabledWatchdogKeepsItsInterval()
        Using device As New StandIn()
            Dim daltalin As SolnoTia = device.Connect()
            OnUiDo(Sub() daltalin.TIMEOUT_INTERVAL_AND_CHANNEL_64(255, 1, 2, 3, 4, 5, 6, 7, 8))
            OnUiDo(Sub() daltalin.TIMEOUT_DISABLE())
            Thread.Sleep(300)
            Assert.IsTrue(OnUi(Function() daltalin.Disconnect()))
            device.Connect(daltalin)
            ' After reconnecting, the watchdog must read as off and unchecked, while YM_SecIndex
            ' is still expected at 48 after interval 255 was set and then disabled.
            Assert.AreEqual(0, daltalin.YM_TimeOutActive)
            Assert.IsFalse(daltalin.YM_TimeOutChecked)
            Assert.AreEqual(48, daltalin.YM_SecIndex)
        End Using
    End Sub
End Class
