''' <summary>
''' Manages user login entries, one per ComboBox1 item, through a SolnoTia instance that stores
''' entries and answers fetches by raising CallUSERFromDLLForm, which Holen spreads over the four
''' text boxes. Changing the selection and Button2, Button3 and Button4 all end by clearing the
''' boxes and fetching the selected entry. Saving moves to the next entry unless the third is
''' selected. When NewIP is "2" at load, every button that writes is disabled.
''' </summary>
Public Class UserLogin

    Friend WithEvents DaltalinCom As New SolnoTia

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub btnSetNewData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetNewData.Click

        DaltalinCom.SET_NEW_USER_LOGIN(txtNewFirstName.Text, txtNewLastName.Text, txtNewEmail.Text, txtNewPassword.Text, ComboBox1.Text)

        txtNewFirstName.Text = ""

        txtNewLastName.Text = ""

        txtNewEmail.Text = ""

        txtNewPassword.Text = ""

        ' On the third entry the selection stays, so no SelectedIndexChanged fires and the boxes
        ' stay empty instead of reloading.
        If ComboBox1.SelectedIndex = 2 Then Exit Sub

        ComboBox1.SelectedIndex = ComboBox1.SelectedIndex + 1
    End Sub

    Private Sub Holen(ByVal e As String) Handles DaltalinCom.CallUSERFromDLLForm

        Dim ReceivedDemand_splitted() As String

        ' Fields must arrive as first name, last name, email, password; fewer than four
        ' pipe-separated parts throw IndexOutOfRangeException, and extra parts are ignored.
        ReceivedDemand_splitted = Split(e, "|")

        txtNewFirstName.Text = ReceivedDemand_splitted(0)
        txtNewLastName.Text = ReceivedDemand_splitted(1)
        txtNewEmail.Text = ReceivedDemand_splitted(2)
        txtNewPassword.Text = ReceivedDemand_splitted(3)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        txtNewFirstName.Text = ""

        txtNewLastName.Text = ""

        txtNewEmail.Text = ""

        txtNewPassword.Text = ""

        DaltalinCom.USER_Parameter_Abrufen(ComboBox1.Text)
    End Sub

    Private Sub UserLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Going from no selection to index 0 raises SelectedIndexChanged, which loads the first
        ' entry as the form opens.
        ComboBox1.SelectedIndex = 0
        If DaltalinCom.NewIP = "2" Then
            Label1.Visible = True
            btnSetNewData.Enabled = False
            Button3.Enabled = False
            Button4.Enabled = False
        ElseIf DaltalinCom.NewIP <> "2" Then
            Label1.Visible = False
            btnSetNewData.Enabled = True
            Button3.Enabled = True
            Button4.Enabled = True
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Button2_Click(Button2, EventArgs.Empty)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        DaltalinCom.SET_NEW_USER_LOGIN("", "", "", "", ComboBox1.Text)

        ' Button2 empties the four text boxes and reads the emptied user back.
        Button2_Click(Button2, EventArgs.Empty)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Each item's text is passed as the entry to blank.
        For Each userIndex As String In ComboBox1.Items
            DaltalinCom.SET_NEW_USER_LOGIN("", "", "", "", userIndex)
        Next

        Button2_Click(Button2, EventArgs.Empty)
    End Sub
End Class
