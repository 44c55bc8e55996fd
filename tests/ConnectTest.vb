''' <summary>
''' Checks Connect in several ways: the fields read from FirstConnect for a model with outputs and
''' for one without, parsing when messages are joined or split across TCP reads, and the false
''' return with an error box when nothing listens on the port.
''' </summary>
Public Class ConnectTest
    <Test>
    Public Sub ConnectReadsTheDevicesState()
        Using device As New StandIn("--model 37 --sequence")
            Dim daltalin As SolnoTia = device.Connect() ' asserts True and the FirstConnect event
            Assert.AreEqual("Ethernet relay stand-in ETH-37", daltalin.YM_Con_DeviceName)
            ' Model 37 has eight output bytes, all zero at start, so the eighth field reads "0".
            Assert.AreEqual("0", daltalin.YM_Parse8)
            Assert.AreEqual(0, daltalin.YM_TimeOutActive)
            Assert.AreEqual(0, daltalin.YM_SecIndex)
            Assert.IsFalse(daltalin.YM_TimeOutChecked)
            Assert.AreEqual("TimeOut = 0", daltalin.YM_TimeoutStatus)
            ' The --sequence option makes the FirstConnect sequence field 1.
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
            ' With no output bytes nothing fills YM_Parse1, so it stays Nothing.
            Assert.IsNull(daltalin.YM_Parse1)
        End Using
    End Sub

    ' Each message ends with CR LF, and TCP may join two in one read or split one across two reads.
    <Test>
    Public Sub MessagesJoinedOrSplitInReadsAreEachParsed()
        ' Port 0 lets the system choose a free port, which is read back from LocalEndpoint.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim daltalin As SolnoTia = OnUi(Function() New SolnoTia())
        Dim connected As New ManualResetEvent(False)
        AddHandler daltalin.FirstConnect, Sub() connected.Set()
        Assert.IsTrue(OnUi(Function() daltalin.Connect("127.0.0.1", CType(listener.LocalEndpoint, Net.IPEndPoint).Port)))
        Using device As Net.Sockets.TcpClient = listener.AcceptTcpClient()
            ' The byte count uses line.Length, which matches because every character written is
            ' ASCII.
            Dim write As Action(Of String) = Sub(line) device.GetStream().Write(System.Text.Encoding.ASCII.GetBytes(line), 0, line.Length)
            ' Two complete messages go out in a single write.
            write("41FirstConnect|Ethernet relay stand-in ETH-41|127.0.0.1|255.0.0.0|127.0.0.1|5000|1|SN41|02-00-7F-00-00-01" & vbCrLf & "41Continuous|201|0" & vbCrLf)
            Assert.IsTrue(connected.WaitOne(5000), "no FirstConnect")
            Assert.IsTrue(Eventually(Function() daltalin.YM_Parse1 = "201"), daltalin.YM_Parse1)
            ' Sends half of a message without CR LF. After the pause the rest follows, and "202"
            ' appears only if both halves are joined into "41Continuous|202|0".
            write("41Continuous|2")
            Thread.Sleep(300)
            write("02|0" & vbCrLf)
            Assert.IsTrue(Eventually(Function() daltalin.YM_Parse1 = "202"), daltalin.YM_Parse1)
        End Using
        listener.Stop()
    End Sub

    <Test>
    Public Sub ConnectWhereNothingListensShowsTheErrorBoxAndReturnsFalse()
        Dim daltalin As SolnoTia = OnUi(Function() New SolnoTia())
        Dim result As Boolean = True
        Dim returned As New ManualResetEvent(False)
        Post(Sub()
                 ' Runs through Post because Connect shows a modal error box and returns only
                 ' after the box is closed. FreePort returns a port whose probe listener has
                 ' already stopped.
                 result = daltalin.Connect("127.0.0.1", StandIn.FreePort())
                 returned.Set()
             End Sub)
        Dim box As Form = WaitForForm("Daltalin®")
        OnUiDo(Sub() box.Close())
        Assert.IsTrue(returned.WaitOne(5000))
        Assert.IsFalse(result)
        Assert.IsFalse(daltalin.IsOpen)
    End Sub
End Class
