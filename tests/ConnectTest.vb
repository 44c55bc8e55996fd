Public Class ConnectTest
    <Test>
    Public Sub ConnectReadsTheDevicesState()
        Using device As New StandIn("--model 37 --sequence")
            Dim daltalin As SolnoTia = device.Connect() ' asserts True and the FirstConnect event
            Assert.AreEqual("Ethernet relay stand-in ETH-37", daltalin.YM_Con_DeviceName)
            Assert.AreEqual("0", daltalin.YM_Parse8)
            Assert.AreEqual(0, daltalin.YM_TimeOutActive)
            Assert.AreEqual(0, daltalin.YM_SecIndex)
            Assert.IsFalse(daltalin.YM_TimeOutChecked)
            Assert.AreEqual("TimeOut = 0", daltalin.YM_TimeoutStatus)
            Assert.AreEqual(1, daltalin.YM_ProgrammSequenceAktive)
        End Using
    End Sub

    ' Models 40 to 44 have no outputs: their FirstConnect carries the name and the network data alone.
    <Test>
    Public Sub FirstConnectOfAModelWithoutOutputs()
        Using device As New StandIn("--model 42 --sequence")
            Dim daltalin As SolnoTia = device.Connect()
            Assert.AreEqual("Ethernet relay stand-in ETH-42", daltalin.YM_Con_DeviceName)
            Assert.AreEqual(1, daltalin.YM_ProgrammSequenceAktive)
            Assert.IsNull(daltalin.YM_Parse1)
        End Using
    End Sub

    <Test>
    Public Sub ConnectWhereNothingListensShowsTheErrorBoxAndReturnsFalse()
        Dim daltalin As SolnoTia = OnUi(Function() New SolnoTia())
        Dim result As Boolean = True
        Dim returned As New ManualResetEvent(False)
        Post(Sub()
                 result = daltalin.Connect("127.0.0.1", StandIn.FreePort())
                 returned.Set()
             End Sub)
        Dim box As Form = WaitForForm("Daltalin®")
        OnUiDo(Sub() box.Close())
        Assert.IsTrue(returned.WaitOne(5000))
        Assert.IsFalse(result)
    End Sub
End Class
