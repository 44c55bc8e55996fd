' A short host program for NorsaDex: it does a host's part and no more.
' Usage: mono ExampleHost.exe [ip] [port]   (default: this machine, the device stand-in's port 5000)
Public Class MainWindow
    Inherits Form
    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach to the library's events. The field stays
    ''' Nothing until OnShown assigns it.
    ''' </summary>
    Private WithEvents daltalin As SolnoTia
    Private ReadOnly ip As String
    Private ReadOnly port As Integer
    ''' <summary>
    ''' ShowState rewrites this label with the last event's name and the device fields. The result
    ''' label below shows what the calls return.
    ''' </summary>
    Private ReadOnly state As New Label With {.Dock = DockStyle.Top, .Height = 120}
    Private ReadOnly result As New Label With {.Dock = DockStyle.Bottom, .Height = 40}
    ''' <summary>
    ''' Comma-separated byte fields. Their count must be 1, 2, 4 or 8, and it picks the call that
    ''' SetOutputs and WatchdogOn make. The default gives eight fields, which selects the 64
    ''' variants.
    ''' </summary>
    Private ReadOnly bytes As New TextBox With {.Text = "1,2,3,4,5,6,7,8", .Width = 160}
    Private ReadOnly interval As New TextBox With {.Text = "60", .Width = 40}

    Shared Sub Main(ByVal args() As String)
        Application.Run(New MainWindow(If(args.Length > 0, args(0), "127.0.0.1"), If(args.Length > 1, CInt(args(1)), 5000)))
    End Sub

    ''' <summary>
    ''' Only builds the layout. Nothing connects here, because SolnoTia is created in OnShown.
    ''' </summary>
    Sub New(ByVal ip As String, ByVal port As Integer)
        Me.ip = ip
        Me.port = port
        Text = "NorsaDex example host"
        ClientSize = New Drawing.Size(560, 330)
        Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Fill}
        buttons.Controls.Add(New Label With {.Text = "Bytes:", .AutoSize = True})
        buttons.Controls.Add(bytes)
        buttons.Controls.Add(New Label With {.Text = "Interval value:", .AutoSize = True})
        buttons.Controls.Add(interval)
        ' The flow break puts the command buttons on the row after the two input fields.
        buttons.SetFlowBreak(interval, True)
        ' Each entry pairs a button caption with the action that button's click runs. Most entries
        ' call straight into SolnoTia. Disconnect and Local IP write their answer into the result
        ' label.
        For Each command As KeyValuePair(Of String, Action) In New Dictionary(Of String, Action) From {
                {"IP settings", Sub() daltalin.CALL_IP_SETTINGS()},
                {"User settings", Sub() daltalin.CALL_USER_SETTINGS()},
                {"Schedule", Sub() daltalin.CALL_SCHEDULE_SETTINGS()},
                {"About", Sub() daltalin.CALL_ABOUT_BOX()},
                {"Set outputs", AddressOf SetOutputs},
                {"Watchdog on", AddressOf WatchdogOn},
                {"Watchdog off", Sub() daltalin.TIMEOUT_DISABLE()},
                {"Hardware reset", Sub() daltalin.HW_RESET()},
                {"Disconnect", Sub() result.Text = "Disconnect: " & daltalin.Disconnect() & ", IsOpen: " & daltalin.IsOpen},
                {"Local IP", Sub() result.Text = "LocalIp: " & daltalin.LocalIp}}
            Dim button As New Button With {.Text = command.Key, .Width = 125}
            ' In VB each For Each pass gets its own command variable, so every button invokes its
            ' own action and not the last one's.
            AddHandler button.Click, Sub() command.Value.Invoke()
            buttons.Controls.Add(button)
        Next
        Controls.Add(buttons)
        Controls.Add(state)
        Controls.Add(result)
    End Sub

    ' The window exists now, so SolnoTia's AsyncOperations post to this UI thread.
    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        ' The base call comes first so the Shown event is raised before the connection starts.
        MyBase.OnShown(e)
        daltalin = New SolnoTia()
        state.Text = "Connecting to " & ip & ":" & port
        ' Connect's Boolean return is shown at once. The state label changes later, when the event
        ' handlers below run.
        result.Text = "Connect: " & daltalin.Connect(ip, port)
    End Sub

    ' The library raises its events on the socket's thread: the window shows them on its own.
    Private Sub OnFirstConnect() Handles daltalin.FirstConnect
        ' BeginInvoke queues ShowState on the UI thread without making the socket's thread wait
        ' for it.
        BeginInvoke(New Action(Of String)(AddressOf ShowState), "FirstConnect")
    End Sub

    Private Sub OnDuringConnected() Handles daltalin.DuringConnected
        BeginInvoke(New Action(Of String)(AddressOf ShowState), "DuringConnected")
    End Sub

    Private Sub OnDisconnected() Handles daltalin.Disconnected
        ' Disconnected can still arrive after the window has closed. Calling BeginInvoke on a
        ' disposed form would throw, so it is skipped then.
        If Not IsDisposed Then BeginInvoke(New Action(Of String)(AddressOf ShowState), "Disconnected")
    End Sub

    Private Sub ShowState(ByVal what As String)
        With daltalin
            ' Reads every device field in one pass on the UI thread. String.Join shows a field
            ' that is still Nothing as empty text.
            state.Text = what & vbCrLf & "Device: " & .YM_Con_DeviceName & vbCrLf &
                "YM_Parse1..8: " & String.Join(" ", .YM_Parse1, .YM_Parse2, .YM_Parse3, .YM_Parse4, .YM_Parse5, .YM_Parse6, .YM_Parse7, .YM_Parse8) & vbCrLf &
                "Watchdog active: " & .YM_TimeOutActive & ", interval index: " & .YM_SecIndex & ", triggered: " & .YM_TimeOutTriggered & " (" & .YM_TimeoutStatus & ")" & vbCrLf &
                "Sequence program: " & .YM_ProgrammSequenceAktive & ", IsOpen: " & .IsOpen
        End With
    End Sub

    Private Function ByteFields() As String()
        ' Splits on commas and trims each field, so "1, 2" gives {"1", "2"}. An empty box gives
        ' one empty field, which counts as one byte.
        Return bytes.Text.Split(","c).Select(Function(b) b.Trim()).ToArray()
    End Function

    ' The number of bytes picks the call: 1, 2, 4 or 8.
    Private Sub SetOutputs()
        ' The fields are passed on as strings, exactly as typed.
        Dim b() As String = ByteFields()
        ' For example, "1,2,3" gives three fields, so only the message is shown and nothing is
        ' sent.
        Select Case b.Length
            Case 1 : daltalin.SEND_STATUS_HYBRID8(b(0))
            Case 2 : daltalin.SEND_STATUS_HYBRID16(b(0), b(1))
            Case 4 : daltalin.SEND_STATUS_HYBRID32(b(0), b(1), b(2), b(3))
            Case 8 : daltalin.SEND_STATUS_64(b(0), b(1), b(2), b(3), b(4), b(5), b(6), b(7))
            Case Else : result.Text = "Give 1, 2, 4 or 8 bytes"
        End Select
    End Sub

    ' The bytes are the fallback the outputs take when the watchdog trips.
    Private Sub WatchdogOn()
        ' Every field is converted before the count is checked. A field such as "300" or "x"
        ' therefore throws even when the count would be rejected anyway.
        Dim b() As Byte = ByteFields().Select(Function(f) CByte(f)).ToArray()
        Dim value As Byte = CByte(interval.Text)
        ' Same count-to-call mapping as SetOutputs. Eight fields with interval 60 call the 64
        ' variant with 60 first.
        Select Case b.Length
            Case 1 : daltalin.TIMEOUT_INTERVAL_AND_CHANNEL_HYBRID8(value, b(0))
            Case 2 : daltalin.TIMEOUT_INTERVAL_AND_CHANNEL_HYBRID16(value, b(0), b(1))
            Case 4 : daltalin.TIMEOUT_INTERVAL_AND_CHANNEL_HYBRID32(value, b(0), b(1), b(2), b(3))
            Case 8 : daltalin.TIMEOUT_INTERVAL_AND_CHANNEL_64(value, b(0), b(1), b(2), b(3), b(4), b(5), b(6), b(7))
            Case Else : result.Text = "Give 1, 2, 4 or 8 bytes"
        End Select
    End Sub
End Class
