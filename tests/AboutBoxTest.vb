''' <summary>
''' Opens the about box with Post, because the dialog blocks the UI thread. It then checks the box's
''' title and Label1 text, and that clicking Button1 hides it.
''' </summary>
Public Class AboutBoxTest
    <Test>
    Public Sub AboutBoxShowsTheLibraryAndClosesWithOk()
        Dim device As SolnoTia = OnUi(Function() New SolnoTia())
        Post(Sub() device.CALL_ABOUT_BOX())
        Dim box As Form = WaitForForm("InfoBox")
        Assert.AreEqual("Daltalin®", OnUi(Function() box.Text))
        StringAssert.Contains("NorsaDex", TextOf(box, "Label1"))
        StringAssert.Contains("Version 1.0.0.0", TextOf(box, "Label1"))
        Click(box, "Button1")
        Assert.IsTrue(Eventually(Function() OnUi(Function() Not box.Visible)))
    End Sub
End Class
