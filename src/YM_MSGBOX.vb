''' <summary>
''' Asks a SolnoTia instance for a message when the form loads, then shows the string raised through
''' CallMSGFromDLLForm in Label1; the button closes the form.
''' </summary>
Friend Class YM_MSGBOX
    Friend WithEvents DaltalinMSGBOX As New SolnoTia
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub YM_MSGBOX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DaltalinMSGBOX.MSG_Parameter_Abrufen()
    End Sub

    Private Sub Holen(ByVal e As String) Handles DaltalinMSGBOX.CallMSGFromDLLForm

        Label1.Text = e


    End Sub


End Class
