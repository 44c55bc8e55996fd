Public Class UserSettingsTest
    Private ReadOnly fields() As String = {"txtNewFirstName", "txtNewLastName", "txtNewEmail", "txtNewPassword"}

    <Test>
    Public Sub SetNewUserWritesItAndMovesToTheNextErasedSlot()
        Using device As New StandIn()
            Dim daltalin As SolnoTia = device.Connect()
            Post(Sub() daltalin.CALL_USER_SETTINGS())
            Dim dialog As Form = WaitForForm("UserLogin")
            Dim combo As ComboBox = CType(Ctl(dialog, "ComboBox1"), ComboBox)
            Assert.AreEqual("1", TextOf(dialog, "ComboBox1"))
            Thread.Sleep(1000)
            Assert.AreEqual("|||", Shown(dialog))
            OnUiDo(Sub()
                       Dim values() As String = {"Ada", "Lovelace", "ada@example.org", "secret"}
                       For i As Integer = 0 To 3
                           Ctl(dialog, fields(i)).Text = values(i)
                       Next
                   End Sub)
            Click(dialog, "btnSetNewData")
            Assert.AreEqual("2", TextOf(dialog, "ComboBox1"))
            Thread.Sleep(1000)
            Assert.AreEqual("|||", Shown(dialog))
            OnUiDo(Sub() combo.SelectedIndex = 0)
            Assert.IsTrue(Eventually(Function() Shown(dialog) = "Ada|Lovelace|ada@example.org|secret"), Shown(dialog))
            Click(dialog, "Button1")
        End Using
    End Sub

    <Test>
    Public Sub WriteProtectionShowsTheNoticeAndDisablesSetAndDelete()
        Using device As New StandIn("--write-protect")
            Dim daltalin As SolnoTia = device.ConnectUntilStatus()
            Post(Sub() daltalin.CALL_USER_SETTINGS())
            Dim dialog As Form = WaitForForm("UserLogin")
            Assert.IsTrue(OnUi(Function() Ctl(dialog, "Label1").Visible))
            Assert.IsFalse(OnUi(Function() Ctl(dialog, "btnSetNewData").Enabled OrElse Ctl(dialog, "Button3").Enabled OrElse Ctl(dialog, "Button4").Enabled))
            Click(dialog, "Button1")
        End Using
    End Sub

    Private Function Shown(ByVal dialog As Form) As String
        Return String.Join("|", fields.Select(Function(n) TextOf(dialog, n)))
    End Function
End Class
