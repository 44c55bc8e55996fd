Imports System.Text.RegularExpressions
Imports NorsaDex.SolnoTia

Public Class IPvalidate
    ''' <summary>
    ''' Declared WithEvents so that Holen and HolenINFO below can handle this object's
    ''' CallIPFromDLLForm and CallINFOFromDLLForm events.
    ''' </summary>
    Friend WithEvents DaltalinCom As New SolnoTia

    Private rx As New Regex("^(?:(?:25[0-5]|2[0-4]\d|[01]\d\d|\d?\d)(?(?=\.?\d)\.)){4}$")

    ''' <summary>
    ''' Results arrive asynchronously through the CallIPFromDLLForm event, not through a return
    ''' value.
    ''' </summary>
    Private Sub btnGetSetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetSetData.Click
        DaltalinCom.IP_Parameter_Abrufen()
    End Sub


    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, so only fully valid input reaches
    ''' SET_NEW_IP_CONFIG.
    ''' </summary>
    Private Sub btnSetNewData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetNewData.Click
        Label2.Text = ""
        Label2.Visible = False
        If Not rx.IsMatch(txtNewIP.Text) Then
            Label2.Visible = True
            Label2.Text = "The IP address is not in proper format!"
            txtNewIP.SelectAll()
            Exit Sub
        End If

        ' The mask and gateway are held to the same four-octet pattern as the IP address.
        If Not rx.IsMatch(txtNewSubmaske.Text) Then
            Label2.Visible = True
            Label2.Text = "The Submaske is not in proper format!"
            txtNewSubmaske.SelectAll()
            Exit Sub
        End If

        If Not rx.IsMatch(txtNewGateway.Text) Then
            Label2.Visible = True
            Label2.Text = "The Gateway is not in proper format!"
            txtNewGateway.SelectAll()
            Exit Sub
        End If

        If txtNewPort.Text = "" Then
            Label2.Visible = True
            Label2.Text = "The Port field can not be empty"
            Exit Sub
        End If
        ' Pasted text passes the KeyPress check, so the digits are checked here too.
        If Not Regex.IsMatch(txtNewPort.Text, "^[0-9]+$") Then
            Label2.Visible = True
            Label2.Text = "Please enter only number"
            Exit Sub
        End If
        ' MaxLength 5 still allows values up to 99999, so the range is checked here.
        If CInt(txtNewPort.Text) > 65535 Then
            Label2.Visible = True
            Label2.Text = "Valid port numbers are 0 to 65535"
            Exit Sub
        End If
        ' All four values are passed as the typed strings, so the port goes out as text, for
        ' example "502".
        DaltalinCom.SET_NEW_IP_CONFIG(txtNewIP.Text, txtNewSubmaske.Text, txtNewGateway.Text, txtNewPort.Text)
    End Sub

    Private Sub txtNewPort_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNewPort.KeyPress
        Try
            Select Case Asc(e.KeyChar)
                ' Codes 48 to 57 are the digits 0 to 9. Code 8 is backspace, kept so typed input
                ' can be corrected.
                Case 48 To 57, 8
                    Label2.Text = ""
                    Label2.Visible = False
                Case Else
                    ' Setting Handled drops the keystroke, so it never reaches the text box.
                    e.Handled = True
                    Label2.Visible = True
                    Label2.Text = "Please enter only number"

            End Select
        Catch ex As Exception

        End Try
        
    End Sub

    Private Sub IPvalidate_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The flag is true only between Load and FormClosed.
        DaltalinCom.IPvalidate_Fenster_activ = False
    End Sub

    Private Sub IPvalidate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        DaltalinCom.IPvalidate_Fenster_activ = True
        ' Holen fills the fields when CallIPFromDLLForm is raised.
        btnGetSetData_Click(btnGetSetData, EventArgs.Empty)

        ' A NewIP of "2" locks the set button. Any other value unlocks it.
        If DaltalinCom.NewIP = "2" Then
            btnSetNewData.Enabled = False
        ElseIf DaltalinCom.NewIP <> "2" Then
            btnSetNewData.Enabled = True
        End If

    End Sub


    Private Sub HolenINFO(ByVal e As String) Handles DaltalinCom.CallINFOFromDLLForm
        Dim werte() As String
        ' The message needs a code and a text separated by "|".
        werte = Split(e, "|")
        Label2.Text = ""
        Label2.Visible = False

        ' Only "GG" and "GR" set Label1's colour. Other codes shrink the form but keep the colour
        ' from the last message.
        Select Case werte(0)
            Case "GG"
                ' Label1 sits at y 122 inside grbChangeData, so it shows only when the group is
                ' taller than 120. The Else branch hides it again.
                grbChangeData.Height = 220
                Button1.Top = 330
                Me.Size = New Size(355, 400)
                Label1.ForeColor = Color.Green

            Case "GR"
                grbChangeData.Height = 160
                Button1.Top = 270
                Me.Size = New Size(355, 340)
                Label1.ForeColor = Color.DarkRed

            Case Else
                Me.Size = New Size(355, 300)
                grbChangeData.Height = 120
                Button1.Top = 230
                
        End Select
        ' This runs for every code. A message without "|" has no werte(1) and throws here.
        Label1.Text = werte(1)
    End Sub

    ''' <summary>
    ''' The fields are copied without validation. A message with fewer than seven parts throws at
    ''' the first missing index, leaving the earlier fields already filled.
    ''' </summary>
    Private Sub Holen(ByVal e As String) Handles DaltalinCom.CallIPFromDLLForm
        Dim werte() As String
        ' Fields arrive in the order IP|mask|gateway|port|serial|MAC|type.
        werte = Split(e, "|")
        txtNewIP.Text = werte(0)
        txtNewSubmaske.Text = werte(1)
        txtNewGateway.Text = werte(2)
        txtNewPort.Text = werte(3)

        lbDeviceSerialNo.Text = werte(4)
        lbDeviceMAC.Text = werte(5)
        lbDeviceType.Text = werte(6)

    End Sub

   
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing raises FormClosed, which clears the window flag.
        Me.Close()
    End Sub
End Class
