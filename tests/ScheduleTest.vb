''' <summary>
''' Opens the schedule through CALL_SCHEDULE_SETTINGS. With --sequence the Schedule form shows one
''' tab per weekday, Monday first. Without it, a YM_MSGBOX form says DIP switch 3 must be on.
''' </summary>
Public Class ScheduleTest
    <Test>
    Public Sub ScheduleOpensWithTheSequenceProgram()
        Using device As New StandIn("--sequence")
            Dim daltalin As SolnoTia = device.Connect()
            Post(Sub() daltalin.CALL_SCHEDULE_SETTINGS())
            Dim schedule As Form = WaitForForm("Schedule")
            Assert.AreEqual({"Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday", "Sunday"},
                            OnUi(Function() CType(Ctl(schedule, "TabControl1"), TabControl).TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray()))
            ' The Schedule form is closed directly on the UI thread, so the test presses no
            ' button.
            OnUiDo(Sub() schedule.Close())
        End Using
    End Sub

    <Test>
    Public Sub WithoutTheSequenceProgramAMessageSaysSo()
        Using device As New StandIn()
            Dim daltalin As SolnoTia = device.Connect()
            Post(Sub() daltalin.CALL_SCHEDULE_SETTINGS())
            Dim box As Form = WaitForForm("YM_MSGBOX")
            ' Polled, because the box can appear before its Label1 text is set.
            Assert.IsTrue(Eventually(Function() TextOf(box, "Label1") = "To use the Sequence program, DIP switch 3 must be set to ON"))
            Click(box, "Button1")
        End Using
    End Sub
End Class
