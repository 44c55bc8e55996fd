Public Class ResetTest
    ' A tripped device is reset: HWReset clears YM_TimeOutTriggered and raises Disconnected; the next status
    ' shows the outputs cleared, and with no pings the watchdog trips again, as each model group's Continuous
    ' message lays out the watchdog.
    <TestCase(31, "TIMEOUT_INTERVAL_AND_CHANNEL_16", New Byte() {11, 12})>
    <TestCase(34, "TIMEOUT_INTERVAL_AND_CHANNEL_32", New Byte() {11, 12, 13, 14})>
    <TestCase(37, "TIMEOUT_INTERVAL_AND_CHANNEL_64", New Byte() {11, 12, 13, 14, 15, 16, 17, 18})>
    <TestCase(45, "TIMEOUT_INTERVAL_AND_CHANNEL_HYBRID8", New Byte() {11})>
    <TestCase(47, "TIMEOUT_INTERVAL_AND_CHANNEL_HYBRID16", New Byte() {11, 12})>
    <TestCase(49, "TIMEOUT_INTERVAL_AND_CHANNEL_HYBRID32", New Byte() {11, 12, 13, 14})>
    Public Sub ResetClearsTheTripUntilItTripsAgain(ByVal model As Integer, ByVal method As String, ByVal fallback() As Byte)
        Using device As New StandIn("--model " & model)
            Dim daltalin As SolnoTia = device.Connect()
            device.Trip(daltalin, method, 60, fallback)
            Dim triggeredAtDisconnect As Integer = -1
            AddHandler daltalin.Disconnected, Sub() triggeredAtDisconnect = daltalin.YM_TimeOutTriggered
            OnUiDo(Sub() daltalin.HW_RESET())
            Assert.IsTrue(Eventually(Function() triggeredAtDisconnect = 0))
            Assert.IsTrue(Eventually(Function() daltalin.YM_TimeoutStatus = "TimeOut = 0" AndAlso daltalin.YM_Parse1 = "0"))
            Assert.IsTrue(Eventually(Function() daltalin.YM_TimeoutStatus = "TimeOut = 1" AndAlso daltalin.YM_TimeOutTriggered = 1 AndAlso daltalin.YM_Parse1 = "11"))
            Assert.AreEqual(1, daltalin.YM_TimeOutActive)
        End Using
    End Sub
End Class
