''' <summary>
''' Closes itself when Button1 is clicked. On load it writes its assembly's name into Label1, with
''' "Version" and the version number on the line below.
''' </summary>
Friend Class InfoBox
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub InfoBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myName As System.Reflection.AssemblyName = GetType(InfoBox).Assembly.GetName()
        Label1.Text = myName.Name & vbCrLf & "Version " & myName.Version.ToString()
    End Sub
End Class
