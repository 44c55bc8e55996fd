''' <summary>
''' Drives the dialog opened by CALL_IP_SETTINGS. It checks the fields filled from FirstConnect,
''' sends a valid change and sees it confirmed, rejects each malformed field with its Label2
''' message, filters the port field to digits, and disables sending when the device reports write
''' protection.
''' </summary>
Public Class IpSettingsTest
    <Test>
    Public Sub DialogShowsTheDeviceAndSetsNewData()
        Using device As New StandIn("--model 45")
            Dim daltalin As SolnoTia = device.Connect()
            Post(Sub() daltalin.CALL_IP_SETTINGS())
            Dim dialog As Form = WaitForForm("IPvalidate")
            ' The expected serial is "SN", the model, "-" and the port. The type is the device
            ' name's text after its first 24 characters.
            Assert.AreEqual("127.0.0.1|255.0.0.0|127.0.0.1|" & device.Port & "|SN45-" & device.Port & "|02-00-7F-00-00-01|ETH-45",
                            String.Join("|", {"txtNewIP", "txtNewSubmaske", "txtNewGateway", "txtNewPort", "lbDeviceSerialNo", "lbDeviceMAC", "lbDeviceType"}.Select(Function(n) TextOf(dialog, n))))
            SetAndClick(dialog, "txtNewIP", "10.1.2.3")
            Assert.IsTrue(Eventually(Function() TextOf(dialog, "Label1").StartsWith("IP update was successful.")), TextOf(dialog, "Label1"))
            Assert.AreEqual(Color.Green, OnUi(Function() Ctl(dialog, "Label1").ForeColor))
            Click(dialog, "Button1")
        End Using
    End Sub

    ''' <summary>
    ''' Each case gives the field, the bad text and the message Label2 must show. For example, 65536
    ''' is one above the largest port.
    ''' </summary>
    <TestCase("txtNewIP", "10.1.2", "The IP address is not in proper format!")>
    <TestCase("txtNewSubmaske", "255.255.256.0", "The Submaske is not in proper format!")>
    <TestCase("txtNewGateway", "gateway", "The Gateway is not in proper format!")>
    <TestCase("txtNewPort", "", "The Port field can not be empty")>
    <TestCase("txtNewPort", "65536", "Valid port numbers are 0 to 65535")>
    <TestCase("txtNewPort", "50a0", "Please enter only number")>
    Public Sub WrongDataIsNamedAndNotSent(ByVal field As String, ByVal value As String, ByVal message As String)
        Using device As New StandIn()
            Dim daltalin As SolnoTia = device.Connect()
            Post(Sub() daltalin.CALL_IP_SETTINGS())
            Dim dialog As Form = WaitForForm("IPvalidate")
            ' Waits until the dialog has filled its fields before the test overwrites one of them.
            Assert.IsTrue(Eventually(Function() TextOf(dialog, "txtNewIP") = "127.0.0.1"))
            SetAndClick(dialog, field, value)
            Assert.AreEqual(message, TextOf(dialog, "Label2"))
            Assert.IsTrue(OnUi(Function() Ctl(dialog, "Label2").Visible))
            ' After 1.2 s Label1 must still be empty: no success notice or write-protection notice
            ' appeared.
            Thread.Sleep(1200)
            Assert.AreEqual("", TextOf(dialog, "Label1"))
            Click(dialog, "Button1")
        End Using
    End Sub

    <Test>
    Public Sub PortFieldTakesOnlyDigits()
        Using device As New StandIn()
            Dim daltalin As SolnoTia = device.Connect()
            Post(Sub() daltalin.CALL_IP_SETTINGS())
            Dim dialog As Form = WaitForForm("IPvalidate")
            ' Invokes the protected OnKeyPress by reflection on the UI thread and returns Handled.
            ' True means the key was rejected.
            Dim press As Func(Of Char, Boolean) = Function(key) OnUi(Function()
                                                                          Dim e As New KeyPressEventArgs(key)
                                                                          GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Ctl(dialog, "txtNewPort"), {e})
                                                                          Return e.Handled
                                                                      End Function)
            Assert.IsTrue(press("x"c))
            Assert.AreEqual("Please enter only number", TextOf(dialog, "Label2"))
            ' A digit passes, and Label2 is cleared again.
            Assert.IsFalse(press("7"c))
            Assert.AreEqual("", TextOf(dialog, "Label2"))
            Click(dialog, "Button1")
        End Using
    End Sub

    <Test>
    Public Sub WriteProtectionDisablesSetAndShowsTheNotice()
        Using device As New StandIn("--write-protect")
            ' Write protection arrives as NewIP 2 in the status message, not in FirstConnect, so
            ' the test waits for the first status.
            Dim daltalin As SolnoTia = device.ConnectUntilStatus()
            Post(Sub() daltalin.CALL_IP_SETTINGS())
            Dim dialog As Form = WaitForForm("IPvalidate")
            Assert.IsFalse(OnUi(Function() Ctl(dialog, "btnSetNewData").Enabled))
            Assert.IsTrue(Eventually(Function() TextOf(dialog, "Label1").StartsWith("Device write protection is active.")))
            Assert.AreEqual(Color.DarkRed, OnUi(Function() Ctl(dialog, "Label1").ForeColor))
            Click(dialog, "Button1")
        End Using
    End Sub

    ''' <summary>
    ''' Sets the field's text on the UI thread, then clicks send.
    ''' </summary>
    Private Sub SetAndClick(ByVal dialog As Form, ByVal field As String, ByVal value As String)
        OnUiDo(Sub() Ctl(dialog, field).Text = value)
        Click(dialog, "btnSetNewData")
    End Sub
End Class
