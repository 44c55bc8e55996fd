''' <summary>
''' Checks, for each model, that a connected SolnoTia reports the device's status in YM_Parse1 to
''' YM_Parse8: outputs set by the named method come first, then the inputs the device was started
''' with, and unused fields stay empty. Each case starts its own device and calls the method, if one
''' is given, on the UI thread. It then waits until the eight fields, joined with "|", match the
''' expected string, and until DuringConnected has fired at least once.
''' </summary>
Public Class StatusTest
    ' Outputs switched through the named SEND_STATUS_* call (bytes 11, 12, ...) and the device's inputs, as
    ' each model group's Continuous message lays them out in YM_Parse1..8.
    <TestCase(31, "SEND_STATUS_16", 2, "", "11|12||||||")>
    <TestCase(34, "SEND_STATUS_32", 4, "", "11|12|13|14||||")>
    <TestCase(37, "SEND_STATUS_64", 8, "", "11|12|13|14|15|16|17|18")>
    <TestCase(41, "", 0, "201", "201|||||||")>
    <TestCase(42, "", 0, "201,202", "201|202||||||")>
    <TestCase(43, "", 0, "201,202,203,204", "201|202|203|204||||")>
    <TestCase(44, "", 0, "201,202,203,204,205,206,207,208", "201|202|203|204|205|206|207|208")>
    <TestCase(45, "SEND_STATUS_HYBRID8", 1, "201", "11|201||||||")>
    <TestCase(47, "SEND_STATUS_HYBRID16", 2, "201,202", "11|12|201|202||||")>
    <TestCase(49, "SEND_STATUS_HYBRID32", 4, "201,202,203,204", "11|12|13|14|201|202|203|204")>
    Public Sub StatusShowsOutputsAndInputs(ByVal model As Integer, ByVal method As String, ByVal outputs As Integer, ByVal inputs As String, ByVal expected As String)
        Using device As New StandIn("--model " & model & If(inputs = "", "", " --inputs " & inputs))
            Dim daltalin As SolnoTia = device.Connect()
            Dim statuses As Integer = 0
            ' The handler counts through Interlocked, so no increment is lost whichever thread
            ' raises the event.
            AddHandler daltalin.DuringConnected, Sub() Interlocked.Increment(statuses)
            ' Each output becomes its own string argument: outputs = 4 passes "11", "12", "13" and
            ' "14", so the expected strings start at 11. Input-only models give an empty method
            ' name and skip the call.
            If method <> "" Then OnUiDo(Sub() CallByName(daltalin, method, CallType.Method, Enumerable.Range(11, outputs).Select(Function(b) CObj(CStr(b))).ToArray()))
            Dim parsed As Func(Of String) = Function() String.Join("|", daltalin.YM_Parse1, daltalin.YM_Parse2, daltalin.YM_Parse3, daltalin.YM_Parse4, daltalin.YM_Parse5, daltalin.YM_Parse6, daltalin.YM_Parse7, daltalin.YM_Parse8)
            ' Passing parsed() as the message makes a failure show the last joined value seen.
            Assert.IsTrue(Eventually(Function() parsed() = expected), parsed())
            Assert.IsTrue(Eventually(Function() statuses > 0))
        End Using
    End Sub
End Class
