''' <summary>
''' Checks Disconnect's return value and IsOpen, both after a connection and without one. It also
''' checks that Disconnected fires when the device side ends: disposing StandIn kills its process,
''' which closes the line.
''' </summary>
Public Class DisconnectTest
    <Test>
    Public Sub DisconnectClosesTheLine()
        Using device As New StandIn()
            Dim daltalin As SolnoTia = device.Connect()
            Assert.IsTrue(daltalin.IsOpen)
            Assert.IsTrue(OnUi(Function() daltalin.Disconnect()))
            Assert.IsFalse(daltalin.IsOpen)
        End Using
    End Sub

    <Test>
    Public Sub DisconnectWithoutConnectReturnsFalse()
        Dim daltalin As SolnoTia = OnUi(Function() New SolnoTia())
        Assert.IsFalse(OnUi(Function() daltalin.Disconnect()))
    End Sub

    <Test>
    Public Sub DeviceClosingTheLineRaisesDisconnected()
        Dim disconnected As New ManualResetEvent(False)
        Using device As New StandIn()
            Dim daltalin As SolnoTia = device.Connect()
            AddHandler daltalin.Disconnected, Sub() disconnected.Set()
        End Using
        Assert.IsTrue(disconnected.WaitOne(5000))
    End Sub
End Class
