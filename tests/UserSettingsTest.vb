''' <summary>
''' Drives the UserLogin dialog that CALL_USER_SETTINGS opens on a connected SolnoTia, entering,
''' reading back and deleting users through its buttons. Each test waits for the dialog with
''' WaitForForm, reaches its controls by name and closes it with Button1 before the device is
''' disposed. Enter and ReadBack each pause for a second so the device's answer can arrive before
''' the boxes are filled or read. Shown joins the four boxes, so an emptied user reads "|||".
''' </summary>
Public Class UserSettingsTest
    ''' <summary>
    ''' Enter writes values(i) into fields(i) and Shown joins the boxes in this order, so every
    ''' expected string is first name, last name, email, password.
    ''' </summary>
    Private ReadOnly fields() As String = {"txtNewFirstName", "txtNewLastName", "txtNewEmail", "txtNewPassword"}

    <Test>
    Public Sub SetNewUserWritesItAndMovesToTheNextErasedSlot()
        Using device As New StandIn()
            Dim daltalin As SolnoTia = device.Connect()
            Post(Sub() daltalin.CALL_USER_SETTINGS())
            Dim dialog As Form = WaitForForm("UserLogin")
            Dim combo As ComboBox = CType(Ctl(dialog, "ComboBox1"), ComboBox)
            Assert.AreEqual("1", TextOf(dialog, "ComboBox1"))
            Enter(dialog, {"Ada", "Lovelace", "ada@example.org", "secret"})
            ' A successful set moves the combo on from slot "1" to the next slot, "2", whose read
            ' shows empty boxes.
            Assert.AreEqual("2", TextOf(dialog, "ComboBox1"))
            Thread.Sleep(1000)
            Assert.AreEqual("|||", Shown(dialog))
            ' Choosing index 0 again reads the first slot back from the device, which must now
            ' hold what was entered.
            OnUiDo(Sub() combo.SelectedIndex = 0)
            Assert.IsTrue(Eventually(Function() Shown(dialog) = "Ada|Lovelace|ada@example.org|secret"), Shown(dialog))
            Click(dialog, "Button1")
        End Using
    End Sub

    <Test>
    Public Sub DeleteUserEmptiesTheChosenUserAndDeleteAllEmptiesEveryUser()
        Using device As New StandIn()
            Dim daltalin As SolnoTia = device.Connect()
            Post(Sub() daltalin.CALL_USER_SETTINGS())
            Dim dialog As Form = WaitForForm("UserLogin")
            Dim users()() As String = {New String() {"Ada", "Lovelace", "ada@example.org", "s3cr"}, New String() {"Charles", "Babbage", "cb@example.org", "engine"}, New String() {"Mary", "Somerville", "ms@example.org", "tides"}}
            For Each user() As String In users
                Enter(dialog, user)
            Next
            ' After three entries, slot 1 holds the second user.
            Assert.AreEqual(String.Join("|", users(1)), ReadBack(dialog, 1))
            ' Button3 deletes only the chosen slot (index 1 after the ReadBack above), so slot 0
            ' must keep its user.
            Click(dialog, "Button3")
            Assert.AreEqual("|||", ReadBack(dialog, 1))
            Assert.AreEqual(String.Join("|", users(0)), ReadBack(dialog, 0))
            ' Button4 clears every slot, checked here on slots 0 and 2.
            Click(dialog, "Button4")
            Assert.AreEqual("|||", ReadBack(dialog, 0))
            Assert.AreEqual("|||", ReadBack(dialog, 2))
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
            ' Set, Delete and Delete All must all be disabled; the OrElse is false only if none is
            ' enabled.
            Assert.IsFalse(OnUi(Function() Ctl(dialog, "btnSetNewData").Enabled OrElse Ctl(dialog, "Button3").Enabled OrElse Ctl(dialog, "Button4").Enabled))
            Click(dialog, "Button1")
        End Using
    End Sub

    ' Waits for the read of the chosen user to arrive, fills the four boxes and clicks "Set new User".
    Private Sub Enter(ByVal dialog As Form, ByVal values() As String)
        Thread.Sleep(1000)
        OnUiDo(Sub()
                   For i As Integer = 0 To 3
                       Ctl(dialog, fields(i)).Text = values(i)
                   Next
               End Sub)
        Click(dialog, "btnSetNewData")
    End Sub

    ' Chooses the user (reads it again if it is chosen already) and returns what the device answers.
    Private Function ReadBack(ByVal dialog As Form, ByVal index As Integer) As String
        Dim combo As ComboBox = CType(Ctl(dialog, "ComboBox1"), ComboBox)
        ' Setting SelectedIndex to its current value raises no change, so Button2 is clicked to
        ' request the read again.
        If OnUi(Function() combo.SelectedIndex) = index Then Click(dialog, "Button2") Else OnUiDo(Sub() combo.SelectedIndex = index)
        Thread.Sleep(1000)
        Return Shown(dialog)
    End Function

    Private Function Shown(ByVal dialog As Form) As String
        Return String.Join("|", fields.Select(Function(n) TextOf(dialog, n)))
    End Function
End Class
