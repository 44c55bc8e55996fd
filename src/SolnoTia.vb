Imports System
Imports System.Windows.Forms
Imports System.Net.Sockets
Imports System.Net
Imports System.ComponentModel
Imports System.Text
Imports System.Threading

''' <summary>
''' Client for a line-based TCP protocol. Commands go out as "|"-separated ASCII lines through Send.
''' Replies come in through an asynchronous read loop (Connect, then Rcv, then BuildString) that
''' raises Receive once per LF-terminated line. YMCom_Receive handles Receive, decodes each reply by
''' its first field into the public YM_ fields and raises FirstConnect or DuringConnected. Results
''' meant for dialogs are passed through AsyncOperation.Post to the synchronization context that was
''' current when the instance was built. After a timeout command, a BackgroundWorker sends a ping
''' every 100 ms until TIMEOUT_DISABLE cancels it.
''' </summary>
Public Class SolnoTia

    ''' <summary>
    ''' Receive buffer for the asynchronous read. New Byte(1024) gives 1025 elements, but BeginRead
    ''' asks for at most 1024, so the last element is never filled. The same array is reused for
    ''' every read, because Rcv hands it to BuildString before it starts the next read.
    ''' </summary>
    Private arData() As Byte = New Byte(1024) {}
    Private CloseStream As Boolean
    ''' <summary>
    ''' Each AsyncOperation captures SynchronizationContext.Current when the fields are initialised,
    ''' that is, when the constructor runs. Post later runs the callback on that context. If the
    ''' instance is created on a WinForms UI thread, OnIPPost, OnINFOPost, OnMSGPost and OnUSERPost
    ''' run on that UI thread even though Receive fires on an I/O callback thread. If no context is
    ''' current, the default context posts to the thread pool.
    ''' </summary>
    Private asyncOpIP As AsyncOperation = AsyncOperationManager.CreateOperation(Nothing)
    Private asyncOpINFO As AsyncOperation = AsyncOperationManager.CreateOperation(Nothing)
    Private asyncOpMSG As AsyncOperation = AsyncOperationManager.CreateOperation(Nothing)
    Private asyncOpUSER As AsyncOperation = AsyncOperationManager.CreateOperation(Nothing)
    Private tcpClnt As System.Net.Sockets.TcpClient
    Private networkStream As System.Net.Sockets.NetworkStream
    ''' <summary>
    ''' The login and module fields are Shared. With several instances, IP_Parameter_Abrufen and the
    ''' other readers see whatever the most recent GetUSERLogin or FirstConnect reply of any
    ''' instance wrote.
    ''' </summary>
    Private Shared LoginVorName As String
    Private Shared LoginNachname As String
    Private Shared LoginEmail As String
    Private Shared LoginPW As String
    Private Shared Modul_Seriennummer As String
    Private Shared Modul_MACadresse As String
    Private Shared Modul_Name As String
    ''' <summary>
    ''' Raised by BuildString once per complete line, on the thread that completed the asynchronous
    ''' read. The line still ends with its CR LF. YMCom_Receive subscribes to it inside this class,
    ''' so every line is decoded before or alongside outside handlers.
    ''' </summary>
    Public Event Receive As ReceiveEventHandler 'Client Funktion

    ''' <summary>
    ''' Raised from Send, Rcv and getMessage when I/O fails, and on an "HWReset" reply. It can fire
    ''' more than once for one connection loss, for example once from a failed Send and again when
    ''' the pending read fails in Rcv.
    ''' </summary>
    Public Event Disconnected As DisconnectedEventHandler 'Client Funktion
    Public Event FirstConnect As FirstConnectEventHandler
    Public Event DuringConnected As DuringConnectedEventHandler
    ''' <summary>
    ''' Holds the last text read by getMessage and is exposed through Message. Rcv and BuildString
    ''' do not write it.
    ''' </summary>
    Private mMessage As String
    Private ctThread As Threading.Thread

    ''' <summary>
    ''' The YM_ fields are the decoded device state. YMCom_Receive writes them before raising
    ''' FirstConnect or DuringConnected, so handlers of those events see the values from the same
    ''' reply. They are written on the read callback thread, not on the UI thread.
    ''' </summary>
    Public YM_Con_DeviceName As String
    Public YM_WatchdogStatus As String
    Public YM_TimeOutActive As Byte
    Public YM_TimeoutStatus As String
    Public YM_TimeOutTriggered As Byte
    ''' <summary>
    ''' This class only ever assigns 0 to YM_OUTPUTn and YM_InPutn, and only when the matching reply
    ''' field is empty. The raw text of those fields goes into YM_Parse1 to YM_Parse8.
    ''' </summary>
    Public YM_OUTPUT1 As Integer
    Public YM_OUTPUT2 As Integer
    Public YM_OUTPUT3 As Integer
    Public YM_OUTPUT4 As Integer
    Public YM_OUTPUT5 As Integer
    Public YM_OUTPUT6 As Integer
    Public YM_OUTPUT7 As Integer
    Public YM_OUTPUT8 As Integer
    Public YM_InPut1 As Integer
    Public YM_InPut2 As Integer
    Public YM_InPut3 As Integer
    Public YM_InPut4 As Integer
    Public YM_InPut5 As Integer
    Public YM_InPut6 As Integer
    Public YM_InPut7 As Integer
    Public YM_InPut8 As Integer
    ''' <summary>
    ''' The YM_Parse fields hold trimmed reply fields. Their order depends on the reply type. For
    ''' "37Continuous", Parse1 to Parse8 are fields 1 to 8 in order. For "49Continuous", Parse1 to
    ''' Parse4 come from fields 5 to 8 and Parse5 to Parse8 from fields 1 to 4.
    ''' </summary>
    Public YM_Parse1 As String
    Public YM_Parse2 As String
    Public YM_Parse3 As String
    Public YM_Parse4 As String
    Public YM_Parse5 As String
    Public YM_Parse6 As String
    Public YM_Parse7 As String
    Public YM_Parse8 As String
    ''' <summary>
    ''' Index returned by Get_Interval for the interval code of a FirstConnect reply. For example,
    ''' code "36" gives 2.
    ''' </summary>
    Public YM_SecIndex As Integer
    Public YM_TimeOutChecked As Boolean
    ''' <summary>
    ''' Set to 1 or 0 from the sequence field of a FirstConnect reply, and reset to 0 at the start
    ''' of each FirstConnect case. CALL_SCHEDULE_SETTINGS opens the schedule dialog only when it is
    ''' 1.
    ''' </summary>
    Public YM_ProgrammSequenceAktive As Byte
    ''' <summary>
    ''' TcpClient.Connected reports the state as of the last socket operation. It can therefore stay
    ''' True after the peer has gone, until a read or write fails. Returns False before the first
    ''' Connect.
    ''' </summary>
    Public ReadOnly Property IsOpen() As Boolean
        Get
            If tcpClnt Is Nothing Then
                Return False
            Else
                Return tcpClnt.Connected
            End If
        End Get
    End Property

    Friend ReadOnly Property Message() As String
        Get
            Return mMessage
        End Get
    End Property

    ''' <summary>
    ''' Resolves this machine's own host name and returns the first address the resolver lists,
    ''' which can be an IPv6 address. Nothing here catches, so a resolution failure throws to the
    ''' caller.
    ''' </summary>
    Public ReadOnly Property LocalIp() As String
        Get
            Return Dns.GetHostEntry(Dns.GetHostName()).AddressList(0).ToString()
        End Get
    End Property

    ''' <summary>
    ''' Opens the connection synchronously and, on success, starts the read loop: BeginRead
    ''' completes into Rcv, which starts the next read after each chunk. objText is replaced first,
    ''' so a partial line left over from an earlier connection is dropped. Any failure, such as an
    ''' unknown host or a refused port, shows a message box with the exception text and returns
    ''' False. Finally restores the default cursor on both paths.
    ''' </summary>
    Public Function Connect(IpAddr As String, Port As Integer) As Boolean

        Try
            Cursor.Current = Cursors.WaitCursor
            tcpClnt = New System.Net.Sockets.TcpClient()
            objText = New System.Text.StringBuilder()
            tcpClnt.Connect(IpAddr, Port)
            networkStream = tcpClnt.GetStream()
            ' The read is started before returning True, so lines the device sends right after
            ' connecting are already being collected. Rcv will run on an I/O completion thread.
            tcpClnt.GetStream().BeginRead(arData, 0, 1024, AddressOf Rcv, Nothing)
            Return True
        Catch pErr As Exception
            MsgBox(pErr.Message(), MsgBoxStyle.Critical, "Daltalin®")
            Return False
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Function

    ''' <summary>
    ''' Closes the stream and then the client. The pending BeginRead then ends in Rcv, either as a
    ''' zero-byte read or as an exception, and both paths raise Disconnected. Returns False when
    ''' anything throws, for example when Connect was never called and tcpClnt is Nothing.
    ''' </summary>
    Public Function Disconnect() As Boolean


        Try
            tcpClnt.GetStream().Close()
            tcpClnt.Close()
            Return True
        Catch pErr As Exception
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Creates an IPv4 TCP socket with keep-alive switched on at socket level. It then passes the
    ''' socket to SetKeepAlive with 36000000 ms as the idle time and 5000 ms as the probe interval.
    ''' The Boolean result of SetKeepAlive is not checked.
    ''' </summary>
    Public Sub New()
        tcpSocket = New System.Net.Sockets.Socket(System.Net.Sockets.AddressFamily.InterNetwork, System.Net.Sockets.SocketType.Stream, System.Net.Sockets.ProtocolType.Tcp)
        tcpSocket.SetSocketOption(System.Net.Sockets.SocketOptionLevel.Socket, System.Net.Sockets.SocketOptionName.KeepAlive, True)
        SetKeepAlive(tcpSocket, 36000000, 5000)
    End Sub

    ''' <summary>
    ''' Command 2 has the form "2|ip|mask|gateway|port" and, unlike the other commands, no trailing
    ''' "|" before the line end. Values are inserted as given, so none may contain "|" or a line
    ''' break, or the device would see shifted fields. For example, values a, b, c, d send
    ''' "2|a|b|c|d". The outcome comes back later as the NewIP field of a Continuous reply.
    ''' </summary>
    Friend Sub SET_NEW_IP_CONFIG(ByVal newIP As String, ByVal newSUBMASK As String, ByVal newGATEWAY As String, ByVal newPORT As String)
        Me.Send("2|" & newIP & "|" & newSUBMASK & "|" & newGATEWAY & "|" & newPORT & "" & vbCrLf)
    End Sub
    ''' <summary>
    ''' Command 5 writes a login record: "5|first|last|email|password|index|". The same rule applies
    ''' here: no value may contain "|", because the device splits on it.
    ''' </summary>
    Friend Sub SET_NEW_USER_LOGIN(ByVal newFirstName As String, ByVal newLastName As String, ByVal newEmail As String, ByVal newPassword As String, ByVal newIndex As String)
        Me.Send("5|" & newFirstName & "|" & newLastName & "|" & newEmail & "|" & newPassword & "|" & newIndex & "|" & vbCrLf)
    End Sub
    ''' <summary>
    ''' Command 7 requests the login record at newIndex. The answer starts with "GetUSERLogin" and
    ''' is handled in YMCom_Receive, which posts it to CallUSERFromDLLForm.
    ''' </summary>
    Friend Sub GET_USER_LOGIN(ByVal newIndex As String)
        Me.Send("7|" & newIndex & "|" & vbCrLf)
    End Sub
    ''' <summary>
    ''' Sends "0|1|0|0|0|". The device's "HWReset" reply clears YM_TimeOutTriggered and raises
    ''' Disconnected.
    ''' </summary>
    Public Sub HW_RESET()
        Me.Send("0|1|0|0|0|" & vbCrLf)
    End Sub

    ''' <summary>
    ''' The ping that BGW_DoWork sends every 100 ms while a timeout is configured. It differs from
    ''' HW_RESET only in the third field.
    ''' </summary>
    Private Sub PING_SEND()
        Me.Send("0|1|2|0|0|" & vbCrLf)
    End Sub

    ''' <summary>
    ''' Sends the timeout value and eight channel bytes, then starts the ping worker. Bytes are
    ''' joined as decimal text: TOvalue 60 with Ch1 255 and the rest 0 gives
    ''' "0|1|1|60|1|255|0|0|0|0|0|0|0|". Pinging is set before RunWorkerAsync so that
    ''' BGW_RunWorkerCompleted keeps restarting the worker. If the worker is already busy,
    ''' RunWorkerAsync throws and the empty Catch swallows it. The new settings are still sent, and
    ''' the running loop keeps pinging.
    ''' </summary>
    Public Sub TIMEOUT_INTERVAL_AND_CHANNEL_64(ByVal TOvalue As Byte, ByVal Ch1 As Byte, ByVal Ch2 As Byte, ByVal Ch3 As Byte, ByVal Ch4 As Byte, ByVal Ch5 As Byte, ByVal Ch6 As Byte, ByVal Ch7 As Byte, ByVal Ch8 As Byte)
        Try
            Me.Send("0|1|1|" & TOvalue & "|1|" & Ch1 & "|" & Ch2 & "|" & Ch3 & "|" & Ch4 & "|" & Ch5 & "|" & Ch6 & "|" & Ch7 & "|" & Ch8 & "|" & vbCrLf)
            BGW.WorkerSupportsCancellation = True
            BGW.WorkerReportsProgress = True
            Pinging = True
            BGW.RunWorkerAsync()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same command and worker start as the 64 variant, but with four channel values after the "1"
    ''' field.
    ''' </summary>
    Public Sub TIMEOUT_INTERVAL_AND_CHANNEL_32(ByVal TOvalue As Byte, ByVal Ch1 As Byte, ByVal Ch2 As Byte, ByVal Ch3 As Byte, ByVal Ch4 As Byte)
        Try
            Me.Send("0|1|1|" & TOvalue & "|1|" & Ch1 & "|" & Ch2 & "|" & Ch3 & "|" & Ch4 & "|" & vbCrLf)
            BGW.WorkerSupportsCancellation = True
            BGW.WorkerReportsProgress = True
            Pinging = True
            BGW.RunWorkerAsync()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same as the 64 variant with two channel values. For example, TOvalue 27 with channels 3 and
    ''' 0 gives "0|1|1|27|1|3|0|".
    ''' </summary>
    Public Sub TIMEOUT_INTERVAL_AND_CHANNEL_16(ByVal TOvalue As Byte, ByVal Ch1 As Byte, ByVal Ch2 As Byte)
        Try
            Me.Send("0|1|1|" & TOvalue & "|1|" & Ch1 & "|" & Ch2 & "|" & vbCrLf)
            BGW.WorkerSupportsCancellation = True
            BGW.WorkerReportsProgress = True
            Pinging = True
            BGW.RunWorkerAsync()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same as the 64 variant with a single channel value.
    ''' </summary>
    Public Sub TIMEOUT_INTERVAL_AND_CHANNEL_8(ByVal TOvalue As Byte, ByVal Ch1 As Byte)
        Try
            Me.Send("0|1|1|" & TOvalue & "|1|" & Ch1 & "|" & vbCrLf)
            BGW.WorkerSupportsCancellation = True
            BGW.WorkerReportsProgress = True
            Pinging = True
            BGW.RunWorkerAsync()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sends exactly the same text as TIMEOUT_INTERVAL_AND_CHANNEL_32 and starts the worker the
    ''' same way.
    ''' </summary>
    Public Sub TIMEOUT_INTERVAL_AND_CHANNEL_HYBRID32(ByVal TOvalue As Byte, ByVal Ch1 As Byte, ByVal Ch2 As Byte, ByVal Ch3 As Byte, ByVal Ch4 As Byte)
        Try
            Me.Send("0|1|1|" & TOvalue & "|1|" & Ch1 & "|" & Ch2 & "|" & Ch3 & "|" & Ch4 & "|" & vbCrLf)
            BGW.WorkerSupportsCancellation = True
            BGW.WorkerReportsProgress = True
            Pinging = True
            BGW.RunWorkerAsync()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sends exactly the same text as TIMEOUT_INTERVAL_AND_CHANNEL_16.
    ''' </summary>
    Public Sub TIMEOUT_INTERVAL_AND_CHANNEL_HYBRID16(ByVal TOvalue As Byte, ByVal Ch1 As Byte, ByVal Ch2 As Byte)
        Try
            Me.Send("0|1|1|" & TOvalue & "|1|" & Ch1 & "|" & Ch2 & "|" & vbCrLf)
            BGW.WorkerSupportsCancellation = True
            BGW.WorkerReportsProgress = True
            Pinging = True
            BGW.RunWorkerAsync()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sends exactly the same text as TIMEOUT_INTERVAL_AND_CHANNEL_8.
    ''' </summary>
    Public Sub TIMEOUT_INTERVAL_AND_CHANNEL_HYBRID8(ByVal TOvalue As Byte, ByVal Ch1 As Byte)
        Try
            Me.Send("0|1|1|" & TOvalue & "|1|" & Ch1 & "|" & vbCrLf)
            BGW.WorkerSupportsCancellation = True
            BGW.WorkerReportsProgress = True
            Pinging = True
            BGW.RunWorkerAsync()

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Sends "0|0|0|0|0|" and stops the pinger. Pinging must be cleared before CancelAsync, because
    ''' BGW_RunWorkerCompleted restarts the worker whenever Pinging is still True.
    ''' WorkerSupportsCancellation is set first because CancelAsync throws InvalidOperationException
    ''' when it is False. That is the case if no TIMEOUT_INTERVAL method has run yet.
    ''' </summary>
    Public Sub TIMEOUT_DISABLE()
        Me.Send("0|0|0|0|0|" & vbCrLf)
        Pinging = False
        BGW.WorkerSupportsCancellation = True
        BGW.CancelAsync()
    End Sub
    ''' <summary>
    ''' Command 4, sent back to the device when a Continuous reply reports NewIP "1" while the IP
    ''' dialog flag is set.
    ''' </summary>
    Private Sub New_IP_SET_OK()
        Me.Send("4|" & vbCrLf)
    End Sub

    ''' <summary>
    ''' Command 1 carries the given strings unchanged: "1|v1|v2|...|v8|". The 32, 16 and HYBRID
    ''' variants below differ only in how many values follow "1|".
    ''' </summary>
    Public Sub SEND_STATUS_64(ByVal SendeByte1 As String, ByVal SendeByte2 As String, ByVal SendeByte3 As String, ByVal SendeByte4 As String, ByVal SendeByte5 As String, ByVal SendeByte6 As String, ByVal SendeByte7 As String, ByVal SendeByte8 As String)
        Me.Send("1|" & SendeByte1 & "|" & SendeByte2 & "|" & SendeByte3 & "|" & SendeByte4 & "|" & SendeByte5 & "|" & SendeByte6 & "|" & SendeByte7 & "|" & SendeByte8 & "|" & vbCrLf)
    End Sub
    ''' <summary>
    ''' Four values, e.g. "1|a|b|c|d|".
    ''' </summary>
    Public Sub SEND_STATUS_32(ByVal SendeByte1 As String, ByVal SendeByte2 As String, ByVal SendeByte3 As String, ByVal SendeByte4 As String)
        Me.Send("1|" & SendeByte1 & "|" & SendeByte2 & "|" & SendeByte3 & "|" & SendeByte4 & "|" & vbCrLf)
    End Sub
    ''' <summary>
    ''' Two values, e.g. "1|a|b|".
    ''' </summary>
    Public Sub SEND_STATUS_16(ByVal SendeByte1 As String, ByVal SendeByte2 As String)
        Me.Send("1|" & SendeByte1 & "|" & SendeByte2 & "|" & vbCrLf)
    End Sub

    ''' <summary>
    ''' Sends exactly the same text as SEND_STATUS_32.
    ''' </summary>
    Public Sub SEND_STATUS_HYBRID32(ByVal SendeByte1 As String, ByVal SendeByte2 As String, ByVal SendeByte3 As String, ByVal SendeByte4 As String)
        Me.Send("1|" & SendeByte1 & "|" & SendeByte2 & "|" & SendeByte3 & "|" & SendeByte4 & "|" & vbCrLf)
    End Sub
    ''' <summary>
    ''' Sends exactly the same text as SEND_STATUS_16.
    ''' </summary>
    Public Sub SEND_STATUS_HYBRID16(ByVal SendeByte1 As String, ByVal SendeByte2 As String)
        Me.Send("1|" & SendeByte1 & "|" & SendeByte2 & "|" & vbCrLf)
    End Sub

    ''' <summary>
    ''' One value: "1|v|".
    ''' </summary>
    Public Sub SEND_STATUS_HYBRID8(ByVal SendeByte1 As String)
        Me.Send("1|" & SendeByte1 & "|" & vbCrLf)
    End Sub

    ''' <summary>
    ''' Shows the IP dialog modally and hands it this instance through DaltalinCom. ShowDialog
    ''' blocks until the dialog closes, and only then is the form disposed.
    ''' </summary>
    Public Sub CALL_IP_SETTINGS()
        Dim myFrm As New IPvalidate
        myFrm.DaltalinCom = Me
        myFrm.ShowDialog()
        myFrm.Dispose()
    End Sub
    ''' <summary>
    ''' Shows the user login dialog modally, passing this instance through DaltalinCom, and disposes
    ''' it afterwards.
    ''' </summary>
    Public Sub CALL_USER_SETTINGS()
        Dim myFrm As New UserLogin
        myFrm.DaltalinCom = Me
        myFrm.ShowDialog()
        myFrm.Dispose()
    End Sub

    Friend Sub SET_SCHEDULE()
    End Sub
    Public Sub CALL_ABOUT_BOX()
        Dim myFrm As New InfoBox
        myFrm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Only the values 1 and 0 do anything. For 1 it opens the Schedule dialog. For 0 it stores a
    ''' notice in the Shared YM_MSGBOXVariable and then opens YM_MSGBOX. The text has to be set
    ''' before the form is shown, because MSG_Parameter_Abrufen posts whatever that variable holds
    ''' at the time it is called.
    ''' </summary>
    Public Sub CALL_SCHEDULE_SETTINGS()
        If YM_ProgrammSequenceAktive = 1 Then
            Dim myFrm As New Schedule
            myFrm.ShowDialog()
        ElseIf YM_ProgrammSequenceAktive = 0 Then
            YM_MSGBOXVariable = "To use the Sequence program, DIP switch 3 must be set to ON"
            YM_MSGBOX_OEFFNEN()
        End If

    End Sub


    ''' <summary>
    ''' Runs once per received line, on the read callback thread. The line is split on "|", and the
    ''' trimmed first field selects the layout; unknown keys are ignored. The last element still
    ''' carries the line end, e.g. "7|0|\r\n" splits into "7", "0" and "\r\n", so fields are trimmed
    ''' before they are compared. Fields are read by fixed index. A line with fewer fields than its
    ''' case expects throws IndexOutOfRangeException, which passes through BuildString into Rcv's
    ''' Catch: Disconnected is raised and no further read is started.
    ''' </summary>
    Private Sub YMCom_Receive(ByVal msg As String) Handles Me.Receive

        Dim CMD() As String
        CMD = Split(msg, "|")
        Select Case CMD(0).Trim()
            ' Clears the triggered flag and reports a disconnect, without closing the client here.
            Case "HWReset"
                YM_TimeOutTriggered = 0
                RaiseEvent Disconnected()
            ' Fields 1 to 4 are stored as first name, last name, email and password in the Shared
            ' fields. They are posted, joined with "|", to CallUSERFromDLLForm on the captured
            ' context, except when the first name contains "ÿ". In that case the Shared fields are
            ' still overwritten, but nothing is posted and the waiting dialog gets no answer.
            Case "GetUSERLogin"
                LoginVorName = CMD(1).Trim()
                LoginNachname = CMD(2).Trim()
                LoginEmail = CMD(3).Trim()
                LoginPW = CMD(4).Trim()
                If LoginVorName.Contains("ÿ") Then     'Prüfen ob die Daten empfangen wurden
                Else
                    asyncOpUSER.Post(New SendOrPostCallback(AddressOf OnUSERPost), LoginVorName & "|" & LoginNachname & "|" & LoginEmail & "|" & LoginPW)
                End If

            ' Layout with one data field: 1 device name, 2 data, 3 timeout-active flag, 4 interval
            ' code, 5 triggered flag, 6 to 9 IP, mask, gateway and port, 10 sequence flag, 11
            ' serial, 12 MAC. The IP fields and NewIP are cleared first, so a line that throws
            ' partway leaves them empty rather than holding the previous device's values.
            Case "26FirstConnect", "27FirstConnect", "28FirstConnect", "29FirstConnect", "30FirstConnect"
                IPvalidatetxtNewIP = ""
                IPvalidatetxtNewSubmaske = ""
                IPvalidatetxtNewGateway = ""
                IPvalidatetxtNewPort = ""
                NewIP = "0"
                YM_ProgrammSequenceAktive = 0
                YM_Con_DeviceName = CMD(1)
                ' Substring(24) keeps the device name from character index 24 onwards. A
                ' 30-character name yields its last 6 characters, and a name shorter than 24
                ' characters throws ArgumentOutOfRangeException. YM_Con_DeviceName keeps the full
                ' field untrimmed.
                Modul_Name = CMD(1).Trim().Substring(24)
                YM_WatchdogStatus = ""
                ' Only "0" and "1" change YM_TimeOutTriggered. Any other text leaves the old value
                ' but still appears in YM_TimeoutStatus, e.g. "TimeOut = 1".
                If CMD(5).Trim() = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf CMD(5).Trim() = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & CMD(5).Trim()
                If CMD(2).Trim() = "" Then
                    YM_OUTPUT1 = 0
                End If
                YM_Parse1 = CMD(2).Trim()
                ' The active flag sets both YM_TimeOutActive and YM_TimeOutChecked. YM_SecIndex is
                ' only recomputed when the flag is exactly "0" or "1".
                If CMD(3).Trim() = "0" Then
                    YM_TimeOutActive = 0
                    YM_SecIndex = Get_Interval(CMD(4).Trim())
                    YM_TimeOutChecked = False
                ElseIf CMD(3).Trim() = "1" Then
                    YM_TimeOutActive = 1
                    YM_SecIndex = Get_Interval(CMD(4).Trim())
                    YM_TimeOutChecked = True
                End If
                IPvalidatetxtNewIP = CMD(6).Trim()
                IPvalidatetxtNewSubmaske = CMD(7).Trim()
                IPvalidatetxtNewGateway = CMD(8).Trim()
                IPvalidatetxtNewPort = CMD(9).Trim()
                If CMD(10).Trim() = "1" Then
                    YM_ProgrammSequenceAktive = 1
                ElseIf CMD(10).Trim() = "0"
                    YM_ProgrammSequenceAktive = 0
                End If
                Modul_Seriennummer = CMD(11).Trim()
                Modul_MACadresse = CMD(12).Trim()
                RaiseEvent FirstConnect()

            ' Two data fields at 2 and 3, so every later position moves up by one compared with
            ' the 26 to 30 case: active 4, interval 5, triggered 6, IP block 7 to 10, sequence 11,
            ' serial 12, MAC 13. The 47 and 48 case uses the same positions.
            Case "31FirstConnect", "32FirstConnect", "33FirstConnect"
                IPvalidatetxtNewIP = ""
                IPvalidatetxtNewSubmaske = ""
                IPvalidatetxtNewGateway = ""
                IPvalidatetxtNewPort = ""
                NewIP = "0"
                YM_ProgrammSequenceAktive = 0
                YM_Con_DeviceName = CMD(1)
                Modul_Name = CMD(1).Trim().Substring(24)
                YM_WatchdogStatus = ""
                If CMD(6).Trim() = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf CMD(6).Trim() = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & CMD(6).Trim()
                If CMD(2).Trim() = "" Then
                    YM_OUTPUT1 = 0
                End If
                If CMD(3).Trim() = "" Then
                    YM_OUTPUT2 = 0
                End If
                YM_Parse1 = CMD(2).Trim()
                YM_Parse2 = CMD(3).Trim()
                If CMD(4).Trim() = "0" Then
                    YM_TimeOutActive = 0
                    YM_SecIndex = Get_Interval(CMD(5).Trim())
                    YM_TimeOutChecked = False
                ElseIf CMD(4).Trim() = "1" Then
                    YM_TimeOutActive = 1
                    YM_SecIndex = Get_Interval(CMD(5).Trim())
                    YM_TimeOutChecked = True
                End If
                IPvalidatetxtNewIP = CMD(7).Trim()
                IPvalidatetxtNewSubmaske = CMD(8).Trim()
                IPvalidatetxtNewGateway = CMD(9).Trim()
                IPvalidatetxtNewPort = CMD(10).Trim()

                If CMD(11).Trim() = "1" Then
                    YM_ProgrammSequenceAktive = 1
                ElseIf CMD(11).Trim() = "0"
                    YM_ProgrammSequenceAktive = 0
                End If
                Modul_Seriennummer = CMD(12).Trim()
                Modul_MACadresse = CMD(13).Trim()
                RaiseEvent FirstConnect()
            ' Four data fields at 2 to 5: active 6, interval 7, triggered 8, IP block 9 to 12,
            ' sequence 13, serial 14, MAC 15. The 49 and 50 case uses the same positions.
            Case "34FirstConnect", "35FirstConnect", "36FirstConnect"
                IPvalidatetxtNewIP = ""
                IPvalidatetxtNewSubmaske = ""
                IPvalidatetxtNewGateway = ""
                IPvalidatetxtNewPort = ""
                NewIP = "0"
                YM_ProgrammSequenceAktive = 0
                YM_Con_DeviceName = CMD(1)
                Modul_Name = CMD(1).Trim().Substring(24)
                YM_WatchdogStatus = ""
                If CMD(8).Trim() = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf CMD(8).Trim() = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & CMD(8).Trim()
                If CMD(2).Trim() = "" Then
                    YM_OUTPUT1 = 0
                End If
                If CMD(3).Trim() = "" Then
                    YM_OUTPUT2 = 0
                End If
                If CMD(4).Trim() = "" Then
                    YM_OUTPUT3 = 0
                End If
                If CMD(5).Trim() = "" Then
                    YM_OUTPUT4 = 0
                End If

                YM_Parse1 = CMD(2).Trim()
                YM_Parse2 = CMD(3).Trim()
                YM_Parse3 = CMD(4).Trim()
                YM_Parse4 = CMD(5).Trim()
                If CMD(6).Trim() = "0" Then
                    YM_TimeOutActive = 0
                    YM_SecIndex = Get_Interval(CMD(7).Trim())
                    YM_TimeOutChecked = False
                ElseIf CMD(6).Trim() = "1" Then
                    YM_TimeOutActive = 1
                    YM_SecIndex = Get_Interval(CMD(7).Trim())
                    YM_TimeOutChecked = True
                End If
                IPvalidatetxtNewIP = CMD(9).Trim()
                IPvalidatetxtNewSubmaske = CMD(10).Trim()
                IPvalidatetxtNewGateway = CMD(11).Trim()
                IPvalidatetxtNewPort = CMD(12).Trim()
                If CMD(13).Trim() = "1" Then
                    YM_ProgrammSequenceAktive = 1
                ElseIf CMD(13).Trim() = "0"
                    YM_ProgrammSequenceAktive = 0
                End If
                Modul_Seriennummer = CMD(14).Trim()
                Modul_MACadresse = CMD(15).Trim()
                RaiseEvent FirstConnect()

            ' Eight data fields at 2 to 9: active 10, interval 11, triggered 12, IP block 13 to
            ' 16, sequence 17, serial 18, MAC 19.
            Case "37FirstConnect", "38FirstConnect", "39FirstConnect"
                IPvalidatetxtNewIP = ""
                IPvalidatetxtNewSubmaske = ""
                IPvalidatetxtNewGateway = ""
                IPvalidatetxtNewPort = ""
                NewIP = "0"
                YM_ProgrammSequenceAktive = 0
                YM_Con_DeviceName = CMD(1)
                Modul_Name = CMD(1).Trim().Substring(24)
                YM_WatchdogStatus = ""
                If CMD(12).Trim() = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf CMD(12).Trim() = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & CMD(12).Trim()
                If CMD(2).Trim() = "" Then
                    YM_OUTPUT1 = 0
                End If
                If CMD(3).Trim() = "" Then
                    YM_OUTPUT2 = 0
                End If
                If CMD(4).Trim() = "" Then
                    YM_OUTPUT3 = 0
                End If
                If CMD(5).Trim() = "" Then
                    YM_OUTPUT4 = 0
                End If
                If CMD(6).Trim() = "" Then
                    YM_OUTPUT5 = 0
                End If
                If CMD(7).Trim() = "" Then
                    YM_OUTPUT6 = 0
                End If
                If CMD(8).Trim() = "" Then
                    YM_OUTPUT7 = 0
                End If
                If CMD(9).Trim() = "" Then
                    YM_OUTPUT8 = 0
                End If

                YM_Parse1 = CMD(2).Trim()
                YM_Parse2 = CMD(3).Trim()
                YM_Parse3 = CMD(4).Trim()
                YM_Parse4 = CMD(5).Trim()
                YM_Parse5 = CMD(6).Trim()
                YM_Parse6 = CMD(7).Trim()
                YM_Parse7 = CMD(8).Trim()
                YM_Parse8 = CMD(9).Trim()
                If CMD(10).Trim() = "0" Then
                    YM_TimeOutActive = 0
                    YM_SecIndex = Get_Interval(CMD(11).Trim())
                    YM_TimeOutChecked = False
                ElseIf CMD(10).Trim() = "1" Then
                    YM_TimeOutActive = 1
                    YM_SecIndex = Get_Interval(CMD(11).Trim())
                    YM_TimeOutChecked = True
                End If
                IPvalidatetxtNewIP = CMD(13).Trim()
                IPvalidatetxtNewSubmaske = CMD(14).Trim()
                IPvalidatetxtNewGateway = CMD(15).Trim()
                IPvalidatetxtNewPort = CMD(16).Trim()
                If CMD(17).Trim() = "1" Then
                    YM_ProgrammSequenceAktive = 1
                ElseIf CMD(17).Trim() = "0"
                    YM_ProgrammSequenceAktive = 0
                End If
                Modul_Seriennummer = CMD(18).Trim()
                Modul_MACadresse = CMD(19).Trim()
                RaiseEvent FirstConnect()

            ' This layout has no data or timeout fields: IP block 2 to 5, sequence 6, serial 7,
            ' MAC 8. The YM_Parse and timeout fields keep whatever earlier replies left in them.
            Case "40FirstConnect", "41FirstConnect", "42FirstConnect", "43FirstConnect", "44FirstConnect"
                IPvalidatetxtNewIP = ""
                IPvalidatetxtNewSubmaske = ""
                IPvalidatetxtNewGateway = ""
                IPvalidatetxtNewPort = ""
                NewIP = "0"
                YM_ProgrammSequenceAktive = 0
                YM_Con_DeviceName = CMD(1)
                Modul_Name = CMD(1).Trim().Substring(24)
                YM_WatchdogStatus = ""
                IPvalidatetxtNewIP = CMD(2).Trim()
                IPvalidatetxtNewSubmaske = CMD(3).Trim()
                IPvalidatetxtNewGateway = CMD(4).Trim()
                IPvalidatetxtNewPort = CMD(5).Trim()
                If CMD(6).Trim() = "1" Then
                    YM_ProgrammSequenceAktive = 1
                ElseIf CMD(6).Trim() = "0"
                    YM_ProgrammSequenceAktive = 0
                End If
                Modul_Seriennummer = CMD(7).Trim()
                Modul_MACadresse = CMD(8).Trim()
                RaiseEvent FirstConnect()
            ' Same field positions as the 26 to 30 case.
            Case "45FirstConnect", "46FirstConnect"
                IPvalidatetxtNewIP = ""
                IPvalidatetxtNewSubmaske = ""
                IPvalidatetxtNewGateway = ""
                IPvalidatetxtNewPort = ""
                NewIP = "0"
                YM_ProgrammSequenceAktive = 0
                YM_Con_DeviceName = CMD(1)
                Modul_Name = CMD(1).Trim().Substring(24)
                YM_WatchdogStatus = ""
                If CMD(5).Trim() = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf CMD(5).Trim() = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & CMD(5).Trim()
                If CMD(2).Trim() = "" Then
                    YM_OUTPUT1 = 0
                End If

                YM_Parse1 = CMD(2).Trim()
                If CMD(3).Trim() = "0" Then
                    YM_TimeOutActive = 0
                    YM_SecIndex = Get_Interval(CMD(4).Trim())
                    YM_TimeOutChecked = False
                ElseIf CMD(3).Trim() = "1" Then
                    YM_TimeOutActive = 1
                    YM_SecIndex = Get_Interval(CMD(4).Trim())
                    YM_TimeOutChecked = True
                End If
                IPvalidatetxtNewIP = CMD(6).Trim()
                IPvalidatetxtNewSubmaske = CMD(7).Trim()
                IPvalidatetxtNewGateway = CMD(8).Trim()
                IPvalidatetxtNewPort = CMD(9).Trim()
                If CMD(10).Trim() = "1" Then
                    YM_ProgrammSequenceAktive = 1
                ElseIf CMD(10).Trim() = "0"
                    YM_ProgrammSequenceAktive = 0
                End If
                Modul_Seriennummer = CMD(11).Trim()
                Modul_MACadresse = CMD(12).Trim()
                RaiseEvent FirstConnect()
            ' Same field positions as the 31 to 33 case.
            Case "47FirstConnect", "48FirstConnect"
                IPvalidatetxtNewIP = ""
                IPvalidatetxtNewSubmaske = ""
                IPvalidatetxtNewGateway = ""
                IPvalidatetxtNewPort = ""
                NewIP = "0"
                YM_ProgrammSequenceAktive = 0
                YM_Con_DeviceName = CMD(1)
                Modul_Name = CMD(1).Trim().Substring(24)
                YM_WatchdogStatus = ""
                If CMD(6).Trim() = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf CMD(6).Trim() = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & CMD(6).Trim()
                If CMD(2).Trim() = "" Then
                    YM_OUTPUT1 = 0
                End If
                If CMD(3).Trim() = "" Then
                    YM_OUTPUT2 = 0
                End If

                YM_Parse1 = CMD(2).Trim()
                YM_Parse2 = CMD(3).Trim()
                If CMD(4).Trim() = "0" Then
                    YM_TimeOutActive = 0
                    YM_SecIndex = Get_Interval(CMD(5).Trim())
                    YM_TimeOutChecked = False
                ElseIf CMD(4).Trim() = "1" Then
                    YM_TimeOutActive = 1
                    YM_SecIndex = Get_Interval(CMD(5).Trim())
                    YM_TimeOutChecked = True
                End If
                IPvalidatetxtNewIP = CMD(7).Trim()
                IPvalidatetxtNewSubmaske = CMD(8).Trim()
                IPvalidatetxtNewGateway = CMD(9).Trim()
                IPvalidatetxtNewPort = CMD(10).Trim()
                If CMD(11).Trim() = "1" Then
                    YM_ProgrammSequenceAktive = 1
                ElseIf CMD(11).Trim() = "0"
                    YM_ProgrammSequenceAktive = 0
                End If
                Modul_Seriennummer = CMD(12).Trim()
                Modul_MACadresse = CMD(13).Trim()
                RaiseEvent FirstConnect()

            ' Same field positions as the 34 to 36 case.
            Case "49FirstConnect", "50FirstConnect"
                IPvalidatetxtNewIP = ""
                IPvalidatetxtNewSubmaske = ""
                IPvalidatetxtNewGateway = ""
                IPvalidatetxtNewPort = ""
                NewIP = "0"
                YM_ProgrammSequenceAktive = 0
                YM_Con_DeviceName = CMD(1)
                Modul_Name = CMD(1).Trim().Substring(24)
                YM_WatchdogStatus = ""
                If CMD(8).Trim() = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf CMD(8).Trim() = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & CMD(8).Trim()
                If CMD(2).Trim() = "" Then
                    YM_OUTPUT1 = 0
                End If
                If CMD(3).Trim() = "" Then
                    YM_OUTPUT2 = 0
                End If
                If CMD(4).Trim() = "" Then
                    YM_OUTPUT3 = 0
                End If
                If CMD(5).Trim() = "" Then
                    YM_OUTPUT4 = 0
                End If

                YM_Parse1 = CMD(2).Trim()
                YM_Parse2 = CMD(3).Trim()
                YM_Parse3 = CMD(4).Trim()
                YM_Parse4 = CMD(5).Trim()
                If CMD(6).Trim() = "0" Then
                    YM_TimeOutActive = 0
                    YM_SecIndex = Get_Interval(CMD(7).Trim())
                    YM_TimeOutChecked = False
                ElseIf CMD(6).Trim() = "1" Then
                    YM_TimeOutActive = 1
                    YM_SecIndex = Get_Interval(CMD(7).Trim())
                    YM_TimeOutChecked = True
                End If
                IPvalidatetxtNewIP = CMD(9).Trim()
                IPvalidatetxtNewSubmaske = CMD(10).Trim()
                IPvalidatetxtNewGateway = CMD(11).Trim()
                IPvalidatetxtNewPort = CMD(12).Trim()
                If CMD(13).Trim() = "1" Then
                    YM_ProgrammSequenceAktive = 1
                ElseIf CMD(13).Trim() = "0"
                    YM_ProgrammSequenceAktive = 0
                End If
                Modul_Seriennummer = CMD(14).Trim()
                Modul_MACadresse = CMD(15).Trim()
                RaiseEvent FirstConnect()

            ' Periodic reply with two data fields: 1 and 2 data, 3 active flag, 5 triggered flag,
            ' 6 NewIP; field 4 is not read. Unlike FirstConnect, YM_SecIndex and YM_TimeOutChecked
            ' are left untouched.
            Case "31Continuous", "32Continuous", "33Continuous"
                If CMD(1).Trim() = "" Then
                    YM_OUTPUT1 = 0
                End If
                If CMD(2).Trim() = "" Then
                    YM_OUTPUT2 = 0
                End If
                YM_Parse1 = CMD(1).Trim()
                YM_Parse2 = CMD(2).Trim()
                If CMD(3).Trim() = "0" Then
                    YM_TimeOutActive = 0
                ElseIf CMD(3).Trim() = "1" Then
                    YM_TimeOutActive = 1
                End If
                If CMD(5).Trim() = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf CMD(5).Trim() = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & CMD(5).Trim()
                ' NewIP is stored on every reply but only acted on while IPvalidate_Fenster_activ
                ' is True. "1" posts a "GG|" text and answers with command 4, "2" posts a "GR|"
                ' text, and any other value posts nothing. Post returns at once, so command 4 goes
                ' out before the dialog shows the text. While the flag stays True, each further
                ' reply with NewIP "1" repeats the post and the command.
                NewIP = CMD(6).Trim()
                If IPvalidate_Fenster_activ = True Then
                    If NewIP = "1" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GG|" & "IP update was successful." & vbCrLf & vbCrLf & "The changes are accepted after disconnection and reconnected the power supply." & vbCrLf & vbCrLf & "After pushing the reset button on the device, then the device will have standard data")
                        New_IP_SET_OK()
                    End If
                    If NewIP = "2" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GR|" & "Device write protection is active." & vbCrLf & "To disable write protection, DIP switch 2 must be set to OFF.")
                    End If
                End If
                RaiseEvent DuringConnected()
            ' Four data fields 1 to 4, active flag 5, triggered 7, NewIP 8; field 6 is not read.
            Case "34Continuous", "35Continuous", "36Continuous"
                If CMD(1).Trim() = "" Then
                    YM_OUTPUT1 = 0
                End If
                If CMD(2).Trim() = "" Then
                    YM_OUTPUT2 = 0
                End If
                If CMD(3).Trim() = "" Then
                    YM_OUTPUT3 = 0
                End If
                If CMD(4).Trim() = "" Then
                    YM_OUTPUT4 = 0
                End If
                YM_Parse1 = CMD(1).Trim()
                YM_Parse2 = CMD(2).Trim()
                YM_Parse3 = CMD(3).Trim()
                YM_Parse4 = CMD(4).Trim()
                If CMD(5).Trim() = "0" Then
                    YM_TimeOutActive = 0
                ElseIf CMD(5).Trim() = "1" Then
                    YM_TimeOutActive = 1
                End If
                If CMD(7).Trim() = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf CMD(7).Trim() = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & CMD(7).Trim()
                NewIP = CMD(8).Trim()
                If IPvalidate_Fenster_activ = True Then
                    If NewIP = "1" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GG|" & "IP update was successful." & vbCrLf & vbCrLf & "The changes are accepted after disconnection and reconnected the power supply." & vbCrLf & vbCrLf & "After pushing the reset button on the device, then the device will have standard data")
                        New_IP_SET_OK()
                    End If
                    If NewIP = "2" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GR|" & "Device write protection is active." & vbCrLf & "To disable write protection, DIP switch 2 must be set to OFF.")
                    End If
                End If
                RaiseEvent DuringConnected()
            ' Eight data fields 1 to 8, active flag 9, triggered 11, NewIP 12; field 10 is not
            ' read.
            Case "37Continuous", "38Continuous", "39Continuous"
                If CMD(1).Trim() = "" Then
                    YM_OUTPUT1 = 0
                End If
                If CMD(2).Trim() = "" Then
                    YM_OUTPUT2 = 0
                End If
                If CMD(3).Trim() = "" Then
                    YM_OUTPUT3 = 0
                End If
                If CMD(4).Trim() = "" Then
                    YM_OUTPUT4 = 0
                End If
                If CMD(5).Trim() = "" Then
                    YM_OUTPUT5 = 0
                End If
                If CMD(6).Trim() = "" Then
                    YM_OUTPUT6 = 0
                End If
                If CMD(7).Trim() = "" Then
                    YM_OUTPUT7 = 0
                End If
                If CMD(8).Trim() = "" Then
                    YM_OUTPUT8 = 0
                End If

                YM_Parse1 = CMD(1).Trim()
                YM_Parse2 = CMD(2).Trim()
                YM_Parse3 = CMD(3).Trim()
                YM_Parse4 = CMD(4).Trim()
                YM_Parse5 = CMD(5).Trim()
                YM_Parse6 = CMD(6).Trim()
                YM_Parse7 = CMD(7).Trim()
                YM_Parse8 = CMD(8).Trim()
                If CMD(9).Trim() = "0" Then
                    YM_TimeOutActive = 0
                ElseIf CMD(9).Trim() = "1" Then
                    YM_TimeOutActive = 1
                End If
                If CMD(11).Trim() = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf CMD(11).Trim() = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & CMD(11).Trim()
                NewIP = CMD(12).Trim()
                If IPvalidate_Fenster_activ = True Then
                    If NewIP = "1" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GG|" & "IP update was successful." & vbCrLf & vbCrLf & "The changes are accepted after disconnection and reconnected the power supply." & vbCrLf & vbCrLf & "After pushing the reset button on the device, then the device will have standard data")
                        New_IP_SET_OK()
                    End If
                    If NewIP = "2" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GR|" & "Device write protection is active." & vbCrLf & "To disable write protection, DIP switch 2 must be set to OFF.")
                    End If
                End If
                RaiseEvent DuringConnected()
            ' This key is matched by an empty branch, so such a line changes nothing and
            ' DuringConnected is not raised for it.
            Case "40Continuous"
            ' Input-only layout with one input at field 1 and NewIP at 2. No timeout fields are
            ' read, so the timeout state stays as it was.
            Case "41Continuous"
                If CMD(1).Trim() = "" Then
                    YM_InPut1 = 0
                End If
                YM_Parse1 = CMD(1).Trim()
                NewIP = CMD(2).Trim()
                If IPvalidate_Fenster_activ = True Then
                    If NewIP = "1" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GG|" & "IP update was successful." & vbCrLf & vbCrLf & "The changes are accepted after disconnection and reconnected the power supply." & vbCrLf & vbCrLf & "After pushing the reset button on the device, then the device will have standard data")
                        New_IP_SET_OK()
                    End If
                    If NewIP = "2" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GR|" & "Device write protection is active." & vbCrLf & "To disable write protection, DIP switch 2 must be set to OFF.")
                    End If
                End If
                RaiseEvent DuringConnected()
            ' Two inputs at fields 1 and 2, NewIP at 3.
            Case "42Continuous"
                If CMD(1).Trim() = "" Then
                    YM_InPut1 = 0
                End If
                If CMD(2).Trim() = "" Then
                    YM_InPut2 = 0
                End If
                YM_Parse1 = CMD(1).Trim()
                YM_Parse2 = CMD(2).Trim()
                NewIP = CMD(3).Trim()
                If IPvalidate_Fenster_activ = True Then
                    If NewIP = "1" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GG|" & "IP update was successful." & vbCrLf & vbCrLf & "The changes are accepted after disconnection and reconnected the power supply." & vbCrLf & vbCrLf & "After pushing the reset button on the device, then the device will have standard data")
                        New_IP_SET_OK()
                    End If
                    If NewIP = "2" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GR|" & "Device write protection is active." & vbCrLf & "To disable write protection, DIP switch 2 must be set to OFF.")
                    End If
                End If
                RaiseEvent DuringConnected()
            ' Four inputs at fields 1 to 4, NewIP at 5.
            Case "43Continuous"
                If CMD(1).Trim() = "" Then
                    YM_InPut1 = 0
                End If
                If CMD(2).Trim() = "" Then
                    YM_InPut2 = 0
                End If
                If CMD(3).Trim() = "" Then
                    YM_InPut3 = 0
                End If
                If CMD(4).Trim() = "" Then
                    YM_InPut4 = 0
                End If
                YM_Parse1 = CMD(1).Trim()
                YM_Parse2 = CMD(2).Trim()
                YM_Parse3 = CMD(3).Trim()
                YM_Parse4 = CMD(4).Trim()
                NewIP = CMD(5).Trim()
                If IPvalidate_Fenster_activ = True Then
                    If NewIP = "1" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GG|" & "IP update was successful." & vbCrLf & vbCrLf & "The changes are accepted after disconnection and reconnected the power supply." & vbCrLf & vbCrLf & "After pushing the reset button on the device, then the device will have standard data")
                        New_IP_SET_OK()
                    End If
                    If NewIP = "2" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GR|" & "Device write protection is active." & vbCrLf & "To disable write protection, DIP switch 2 must be set to OFF.")
                    End If
                End If
                RaiseEvent DuringConnected()
            ' Eight inputs at fields 1 to 8, NewIP at 9.
            Case "44Continuous"
                If CMD(1).Trim() = "" Then
                    YM_InPut1 = 0
                End If
                If CMD(2).Trim() = "" Then
                    YM_InPut2 = 0
                End If
                If CMD(3).Trim() = "" Then
                    YM_InPut3 = 0
                End If
                If CMD(4).Trim() = "" Then
                    YM_InPut4 = 0
                End If
                If CMD(5).Trim() = "" Then
                    YM_InPut5 = 0
                End If
                If CMD(6).Trim() = "" Then
                    YM_InPut6 = 0
                End If
                If CMD(7).Trim() = "" Then
                    YM_InPut7 = 0
                End If
                If CMD(8).Trim() = "" Then
                    YM_InPut8 = 0
                End If
                YM_Parse1 = CMD(1).Trim()
                YM_Parse2 = CMD(2).Trim()
                YM_Parse3 = CMD(3).Trim()
                YM_Parse4 = CMD(4).Trim()
                YM_Parse5 = CMD(5).Trim()
                YM_Parse6 = CMD(6).Trim()
                YM_Parse7 = CMD(7).Trim()
                YM_Parse8 = CMD(8).Trim()
                NewIP = CMD(9).Trim()
                If IPvalidate_Fenster_activ = True Then
                    If NewIP = "1" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GG|" & "IP update was successful." & vbCrLf & vbCrLf & "The changes are accepted after disconnection and reconnected the power supply." & vbCrLf & vbCrLf & "After pushing the reset button on the device, then the device will have standard data")
                        New_IP_SET_OK()
                    End If
                    If NewIP = "2" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GR|" & "Device write protection is active." & vbCrLf & "To disable write protection, DIP switch 2 must be set to OFF.")
                    End If
                End If
                RaiseEvent DuringConnected()
            ' Field 1 is an input and field 2 an output, yet YM_Parse1 receives the output and
            ' YM_Parse2 the input. Active flag 3, triggered 5, NewIP 6.
            Case "45Continuous", "46Continuous"
                If CMD(2).Trim() = "" Then
                    YM_OUTPUT1 = 0
                End If
                YM_Parse1 = CMD(2).Trim()
                If CMD(1).Trim() = "" Then
                    YM_InPut1 = 0
                End If
                YM_Parse2 = CMD(1).Trim()
                If CMD(3).Trim() = "0" Then
                    YM_TimeOutActive = 0
                ElseIf CMD(3).Trim() = "1" Then
                    YM_TimeOutActive = 1
                End If
                If CMD(5).Trim() = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf CMD(5).Trim() = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & CMD(5).Trim()
                NewIP = CMD(6).Trim()
                If IPvalidate_Fenster_activ = True Then
                    If NewIP = "1" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GG|" & "IP update was successful." & vbCrLf & vbCrLf & "The changes are accepted after disconnection and reconnected the power supply." & vbCrLf & vbCrLf & "After pushing the reset button on the device, then the device will have standard data")
                        New_IP_SET_OK()
                    End If
                    If NewIP = "2" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GR|" & "Device write protection is active." & vbCrLf & "To disable write protection, DIP switch 2 must be set to OFF.")
                    End If
                End If
                RaiseEvent DuringConnected()
            ' Inputs at fields 1 and 2, outputs at 3 and 4. Parse1 and Parse2 take the outputs,
            ' Parse3 and Parse4 the inputs. Active flag 5, triggered 7, NewIP 8.
            Case "47Continuous", "48Continuous"
                If CMD(3).Trim() = "" Then
                    YM_OUTPUT1 = 0
                End If
                If CMD(4).Trim() = "" Then
                    YM_OUTPUT2 = 0
                End If
                YM_Parse1 = CMD(3).Trim()
                YM_Parse2 = CMD(4).Trim()
                If CMD(1).Trim() = "" Then
                    YM_InPut1 = 0
                End If
                If CMD(2).Trim() = "" Then
                    YM_InPut2 = 0
                End If
                YM_Parse3 = CMD(1).Trim()
                YM_Parse4 = CMD(2).Trim()
                If CMD(5).Trim() = "0" Then
                    YM_TimeOutActive = 0
                ElseIf CMD(5).Trim() = "1" Then
                    YM_TimeOutActive = 1
                End If
                If CMD(7).Trim() = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf CMD(7).Trim() = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & CMD(7).Trim()
                NewIP = CMD(8).Trim()
                If IPvalidate_Fenster_activ = True Then
                    If NewIP = "1" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GG|" & "IP update was successful." & vbCrLf & vbCrLf & "The changes are accepted after disconnection and reconnected the power supply." & vbCrLf & vbCrLf & "After pushing the reset button on the device, then the device will have standard data")
                        New_IP_SET_OK()
                    End If
                    If NewIP = "2" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GR|" & "Device write protection is active." & vbCrLf & "To disable write protection, DIP switch 2 must be set to OFF.")
                    End If
                End If
                RaiseEvent DuringConnected()
            ' Inputs at fields 1 to 4, outputs at 5 to 8. Parse1 to Parse4 take the outputs,
            ' Parse5 to Parse8 the inputs. Active flag 9, triggered 11, NewIP 12.
            Case "49Continuous", "50Continuous"
                If CMD(5).Trim() = "" Then
                    YM_OUTPUT1 = 0
                End If
                If CMD(6).Trim() = "" Then
                    YM_OUTPUT2 = 0
                End If
                If CMD(7).Trim() = "" Then
                    YM_OUTPUT3 = 0
                End If
                If CMD(8).Trim() = "" Then
                    YM_OUTPUT4 = 0
                End If
                YM_Parse1 = CMD(5).Trim()
                YM_Parse2 = CMD(6).Trim()
                YM_Parse3 = CMD(7).Trim()
                YM_Parse4 = CMD(8).Trim()
                If CMD(1).Trim() = "" Then
                    YM_InPut1 = 0
                End If
                If CMD(2).Trim() = "" Then
                    YM_InPut2 = 0
                End If
                If CMD(3).Trim() = "" Then
                    YM_InPut3 = 0
                End If
                If CMD(4).Trim() = "" Then
                    YM_InPut4 = 0
                End If
                YM_Parse5 = CMD(1).Trim()
                YM_Parse6 = CMD(2).Trim()
                YM_Parse7 = CMD(3).Trim()
                YM_Parse8 = CMD(4).Trim()
                If CMD(9).Trim() = "0" Then
                    YM_TimeOutActive = 0
                ElseIf CMD(9).Trim() = "1" Then
                    YM_TimeOutActive = 1
                End If
                If CMD(11).Trim() = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf CMD(11).Trim() = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & CMD(11).Trim()
                NewIP = CMD(12).Trim()
                If IPvalidate_Fenster_activ = True Then
                    If NewIP = "1" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GG|" & "IP update was successful." & vbCrLf & vbCrLf & "The changes are accepted after disconnection and reconnected the power supply." & vbCrLf & vbCrLf & "After pushing the reset button on the device, then the device will have standard data")
                        New_IP_SET_OK()
                    End If
                    If NewIP = "2" Then
                        asyncOpINFO.Post(New SendOrPostCallback(AddressOf OnINFOPost), "GR|" & "Device write protection is active." & vbCrLf & "To disable write protection, DIP switch 2 must be set to OFF.")
                    End If
                End If
                RaiseEvent DuringConnected()
        End Select
    End Sub

    ''' <summary>
    ''' Posts IP, mask, gateway, port, serial, MAC and module name, joined by "|" in that order, to
    ''' CallIPFromDLLForm on the captured context. The values come from the last FirstConnect reply.
    ''' Before any reply they are Nothing, which concatenates as empty text, giving "||||||".
    ''' </summary>
    Protected Friend Sub IP_Parameter_Abrufen()

        asyncOpIP.Post(New SendOrPostCallback(AddressOf OnIPPost), IPvalidatetxtNewIP & "|" & IPvalidatetxtNewSubmaske & "|" & IPvalidatetxtNewGateway & "|" & IPvalidatetxtNewPort & "|" & Modul_Seriennummer & "|" & Modul_MACadresse & "|" & Modul_Name)
    End Sub
    ''' <summary>
    ''' Each Post callback turns the state object back into a string and raises its event through an
    ''' Overridable method, so a derived class can intercept the notification by overriding
    ''' OnSendIP.
    ''' </summary>
    Friend Sub OnIPPost(ByVal obj As Object)
        OnSendIP(CStr(obj))
    End Sub

    Friend Event CallIPFromDLLForm As IP_Parameter_Uebergeben
    Protected Overridable Sub OnSendIP(ByVal e As String)
        RaiseEvent CallIPFromDLLForm(e)
    End Sub

    ''' <summary>
    ''' The posted text starts with a two-letter tag and "|" in front of the message. The handler
    ''' receives the whole string, tag included.
    ''' </summary>
    Friend Sub OnINFOPost(ByVal obj As Object)
        OnSendINFO(CStr(obj))
    End Sub
    Friend Event CallINFOFromDLLForm As Info_Parameter_Uebergeben
    Protected Overridable Sub OnSendINFO(ByVal e As String)
        RaiseEvent CallINFOFromDLLForm(e)
    End Sub

    ''' <summary>
    ''' Posts the current YM_MSGBOXVariable text to CallMSGFromDLLForm on the captured context.
    ''' </summary>
    Protected Friend Sub MSG_Parameter_Abrufen()
        asyncOpMSG.Post(New SendOrPostCallback(AddressOf OnMSGPost), YM_MSGBOXVariable)
    End Sub
    Friend Sub OnMSGPost(ByVal obj As Object)
        OnSendMSG(CStr(obj))
    End Sub

    Friend Event CallMSGFromDLLForm As MSG_Parameter_Uebergeben
    Protected Overridable Sub OnSendMSG(ByVal e As String)
        RaiseEvent CallMSGFromDLLForm(e)
    End Sub
    ''' <summary>
    ''' Only sends command 7. The answer arrives later through Receive, the GetUSERLogin case and
    ''' OnUSERPost. Nothing is raised if the device never replies or the reply's first name contains
    ''' "ÿ".
    ''' </summary>
    Protected Friend Sub USER_Parameter_Abrufen(ByVal myIndex As String)
        GET_USER_LOGIN(myIndex)
    End Sub
    Friend Sub OnUSERPost(ByVal obj As Object)
        OnSendUSER(CStr(obj))
    End Sub

    Friend Event CallUSERFromDLLForm As USER_Parameter_Uebergeben
    Protected Overridable Sub OnSendUSER(ByVal e As String)
        RaiseEvent CallUSERFromDLLForm(e)
    End Sub
    ''' <summary>
    ''' Shows the message form modally, passing this instance through DaltalinMSGBOX, and disposes
    ''' the form once ShowDialog returns.
    ''' </summary>
    Private Sub YM_MSGBOX_OEFFNEN()
        Dim myFrm As New YM_MSGBOX
        myFrm.DaltalinMSGBOX = Me
        myFrm.ShowDialog()
        myFrm.Dispose()
    End Sub

#Region "EthernetClient"
    ''' <summary>
    ''' Filled from FirstConnect replies and read by IP_Parameter_Abrufen. Being Shared, they are
    ''' common to all instances.
    ''' </summary>
    Shared IPvalidatetxtNewIP As String
    Shared IPvalidatetxtNewSubmaske As String
    Shared IPvalidatetxtNewGateway As String
    Shared IPvalidatetxtNewPort As String
    Shared YM_MSGBOXVariable As String
    ''' <summary>
    ''' "0" after each FirstConnect reply, afterwards the NewIP field of the most recent Continuous
    ''' reply.
    ''' </summary>
    Friend NewIP As String
    ''' <summary>
    ''' While True, NewIP results "1" and "2" produce info posts, and "1" also triggers command 4.
    ''' </summary>
    Friend IPvalidate_Fenster_activ As Boolean

    ''' <summary>
    ''' Appends another CR LF. The command builders already end with vbCrLf, so each command leaves
    ''' as its text plus two CR LF pairs, e.g. "4|\r\n\r\n". ASCII encoding turns any character
    ''' above 127 into "?", so non-ASCII names or passwords arrive changed. A failed write closes
    ''' the client and raises Disconnected.
    ''' </summary>
    Private Sub Send(ByVal txtMsg As String)
        Try
            txtMsg = txtMsg + vbCrLf

            Dim sendBytes As Byte() = Encoding.ASCII.GetBytes(txtMsg)
            Dim networkStream As System.Net.Sockets.NetworkStream = tcpClnt.GetStream()

            ' Send is called from the UI side and from the BackgroundWorker ping thread. The lock
            ' keeps two writers that lock the same stream object from interleaving their bytes.
            SyncLock networkStream
                networkStream.Write(sendBytes, 0, sendBytes.Length)
            End SyncLock
        Catch pErr As Exception
            tcpClnt.Close()
            RaiseEvent Disconnected()
        End Try
    End Sub

    ''' <summary>
    ''' Loop counter for getMessage. It is reset to 1 at the top of each pass and reaches 2 at the
    ''' bottom, so the Loop While test is always true.
    ''' </summary>
    Dim infiniteCounter As Integer

    ''' <summary>
    ''' Polling reader. It checks every 200 ms for available data. It returns when the stream can no
    ''' longer read or the client is disconnected, closing the client and raising Disconnected
    ''' first. When CloseStream is True it returns without raising anything. Each chunk read is
    ''' stored in mMessage and raised through Receive. Because of the counter reset, the loop only
    ''' ends through one of these returns or an exception, which also closes the client and raises
    ''' Disconnected.
    ''' </summary>
    Private Sub getMessage()

        Try
            infiniteCounter = 1
            Do
                infiniteCounter = 1
                If Not tcpClnt.Connected Then
                    tcpClnt.Close()
                    RaiseEvent Disconnected()
                    Return
                End If
                networkStream = tcpClnt.GetStream()
                Dim buffer As Byte() = New Byte(1024) {}
                Dim bufferSize As Integer = tcpClnt.ReceiveBufferSize

                While Not networkStream.DataAvailable

                    If Not networkStream.CanRead Then

                        tcpClnt.Close()
                        RaiseEvent Disconnected()
                        Return
                    ElseIf Not tcpClnt.Connected Then
                        tcpClnt.Close()
                        RaiseEvent Disconnected()
                        Return
                    ElseIf CloseStream Then
                        Return
                    End If
                    System.Threading.Thread.Sleep(200)

                End While
                networkStream.Read(buffer, 0, bufferSize)
                Dim data As String = System.Text.Encoding.ASCII.GetString(buffer)
                mMessage = data
                RaiseEvent Receive(mMessage)
                System.Threading.Thread.Sleep(200)
                infiniteCounter = infiniteCounter + 1
            Loop While infiniteCounter <= 2

        Catch pErr As Exception

            tcpClnt.Close()
            RaiseEvent Disconnected()
        End Try

    End Sub

    ''' <summary>
    ''' Socket built and configured for keep-alive in the constructor.
    ''' </summary>
    Private tcpSocket As System.Net.Sockets.Socket
#End Region
#Region "SocketStreams"
    ''' <summary>
    ''' Collects the characters of the current line across reads, so a line split over two reads is
    ''' delivered whole. It is replaced after each LF and on every Connect.
    ''' </summary>
    Private objText As New System.Text.StringBuilder()

    ''' <summary>
    ''' Runs on an I/O thread each time a read completes. Zero bytes means the peer closed the
    ''' connection: Disconnected is raised and no further read is started. Otherwise the bytes are
    ''' turned into lines and the next read is started. Any exception, including one thrown by a
    ''' Receive handler during BuildString, raises Disconnected without starting another read, so no
    ''' further lines are received on this connection.
    ''' </summary>
    Private Sub Rcv(ByVal ar As IAsyncResult)

        Try
            Dim bytesRead As Integer
            SyncLock tcpClnt.GetStream()
                bytesRead = tcpClnt.GetStream().EndRead(ar)
            End SyncLock
            If bytesRead < 1 Then
                RaiseEvent Disconnected()
            Else
                BuildString(arData, 0, bytesRead)
                SyncLock tcpClnt.GetStream()
                    tcpClnt.GetStream().BeginRead(arData, 0, 1024, AddressOf Rcv, Nothing)
                End SyncLock
            End If
        Catch
            RaiseEvent Disconnected()
        End Try
    End Sub

    ''' <summary>
    ''' Each byte becomes one character through ChrW, so bytes map to U+0000 to U+00FF; for example,
    ''' byte 0xFF becomes "ÿ". A line ends at LF, and the CR before it stays in the text. Example: a
    ''' read containing "A|1\r\nB" raises Receive("A|1\r\n") and keeps "B" for the next read.
    ''' </summary>
    Private Sub BuildString(ByVal Bytes() As Byte, ByVal offset As Integer, ByVal count As Integer)
        Dim Str As String
        Dim x As Integer
        For x = offset To (offset + count) - 1
            Str = ChrW(Bytes(x))
            objText.Append(Str)
            If Str = vbLf Then
                RaiseEvent Receive(objText.ToString)
                objText = New Text.StringBuilder
            End If
        Next
    End Sub
#End Region

    ''' <summary>
    ''' Fills the 12-byte structure that the Windows KeepAliveValues control code expects: on/off
    ''' flag, idle time and interval, each a 4-byte unsigned value in the machine's byte order. On
    ''' little-endian x86 or x64, an interval of 5000 (0x1388) puts the bytes 88 13 00 00 at offsets
    ''' 8 to 11. If either value is 0, the flag is written as 0. Returns False if IOControl throws.
    ''' </summary>
    Private Shared Function SetKeepAlive(ByRef tcpSocket As System.Net.Sockets.Socket, ByVal keepAliveTime As UInteger, _
 ByVal keepAliveInterval As UInteger) As Boolean

        Dim buffer As Byte() = New Byte(11) {}
        Dim tcpKeepAlive As UInteger = 1 'Should be 0 or 1 - to switch from False to True.

        'If one of the parameters is 0 then the function will set the keep-alive feature as False.
        If keepAliveTime = 0 Or keepAliveInterval = 0 Then
            tcpKeepAlive = 0
        End If
        System.Array.Copy(BitConverter.GetBytes(tcpKeepAlive), 0, buffer, 0, 4)
        System.Array.Copy(BitConverter.GetBytes(keepAliveTime), 0, buffer, 4, 4)
        System.Array.Copy(BitConverter.GetBytes(keepAliveInterval), 0, buffer, 8, 4)

        Try
            ' Output buffer required by IOControl; its content is not read afterwards.
            Dim inValue As Byte() = BitConverter.GetBytes(0)
            tcpSocket.IOControl(IOControlCode.KeepAliveValues, buffer, inValue)
        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function


    ''' <summary>
    ''' A field rather than a local, so a code that matches no case returns the index from the
    ''' previous successful call, or 0 if there was none.
    ''' </summary>
    Dim intervalIndex As Integer

    ''' <summary>
    ''' Maps the 49 listed codes "27" to "255" onto indices 0 to 48, in ascending order, by exact
    ''' string match. Callers pass trimmed fields, but a form such as "036" still matches nothing.
    ''' Example: "27" gives 0, "36" gives 2 and "255" gives 48; after "36", an unlisted "30" also
    ''' returns 2.
    ''' </summary>
    Private Function Get_Interval(ByVal Data As String) As Integer
        Select Case Data
            Case "27"
                intervalIndex = 0
            Case "31"
                intervalIndex = 1
            Case "36"
                intervalIndex = 2
            Case "41"
                intervalIndex = 3
            Case "46"
                intervalIndex = 4
            Case "51"
                intervalIndex = 5
            Case "55"
                intervalIndex = 6
            Case "60"
                intervalIndex = 7
            Case "65"
                intervalIndex = 8
            Case "70"
                intervalIndex = 9
            Case "74"
                intervalIndex = 10
            Case "79"
                intervalIndex = 11
            Case "84"
                intervalIndex = 12
            Case "89"
                intervalIndex = 13
            Case "93"
                intervalIndex = 14
            Case "98"
                intervalIndex = 15
            Case "103"
                intervalIndex = 16
            Case "108"
                intervalIndex = 17
            Case "112"
                intervalIndex = 18
            Case "117"
                intervalIndex = 19
            Case "122"
                intervalIndex = 20
            Case "127"
                intervalIndex = 21
            Case "131"
                intervalIndex = 22
            Case "136"
                intervalIndex = 23
            Case "141"
                intervalIndex = 24
            Case "146"
                intervalIndex = 25
            Case "151"
                intervalIndex = 26
            Case "155"
                intervalIndex = 27
            Case "160"
                intervalIndex = 28
            Case "165"
                intervalIndex = 29
            Case "170"
                intervalIndex = 30
            Case "174"
                intervalIndex = 31
            Case "179"
                intervalIndex = 32
            Case "184"
                intervalIndex = 33
            Case "189"
                intervalIndex = 34
            Case "193"
                intervalIndex = 35
            Case "198"
                intervalIndex = 36
            Case "203"
                intervalIndex = 37
            Case "208"
                intervalIndex = 38
            Case "212"
                intervalIndex = 39
            Case "217"
                intervalIndex = 40
            Case "222"
                intervalIndex = 41
            Case "227"
                intervalIndex = 42
            Case "231"
                intervalIndex = 43
            Case "236"
                intervalIndex = 44
            Case "241"
                intervalIndex = 45
            Case "246"
                intervalIndex = 46
            Case "251"
                intervalIndex = 47
            Case "255"
                intervalIndex = 48
        End Select
        Return intervalIndex
    End Function

    ''' <summary>
    ''' Runs on a thread-pool thread. Each pass sleeps 100 ms, sends a ping if IsOpen, then checks
    ''' for cancellation, so after CancelAsync at most one more ping leaves. Setting e.Cancel marks
    ''' the run as cancelled for RunWorkerCompleted.
    ''' </summary>
    Private Sub BGW_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BGW.DoWork
        Do
            Threading.Thread.Sleep(100)
            If IsOpen Then PING_SEND()
            If BGW.CancellationPending = True Then
                Exit Do
            End If
        Loop

        If BGW.CancellationPending = True Then
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Restarts the worker whenever Pinging is still True. For example, TIMEOUT_DISABLE followed
    ''' quickly by a TIMEOUT_INTERVAL call: that call's RunWorkerAsync fails while the old run is
    ''' still finishing and is swallowed, but Pinging is True again, so the worker restarts here.
    ''' </summary>
    Private Sub BGW_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BGW.RunWorkerCompleted
        If Pinging Then BGW.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Declared WithEvents so the Handles clauses on BGW_DoWork and BGW_RunWorkerCompleted bind to
    ''' it.
    ''' </summary>
    Private WithEvents BGW As New BackgroundWorker
    ''' <summary>
    ''' True from a TIMEOUT_INTERVAL call until TIMEOUT_DISABLE. It decides whether a finished
    ''' worker run is restarted.
    ''' </summary>
    Private Pinging As Boolean

    ''' <summary>
    ''' Public delegates give the signatures of the events hosts subscribe to. The Friend delegates
    ''' below carry the "|"-joined strings posted through the AsyncOperation fields.
    ''' </summary>
    Public Delegate Sub DisconnectedEventHandler()
    Public Delegate Sub DuringConnectedEventHandler()
    Public Delegate Sub FirstConnectEventHandler()
    Friend Delegate Sub IP_Parameter_Uebergeben(ByVal e As String)
    Friend Delegate Sub Info_Parameter_Uebergeben(ByVal e As String)
    Friend Delegate Sub MSG_Parameter_Uebergeben(ByVal e As String)
    Public Delegate Sub ReceiveEventHandler(ByVal msg As String)
    Friend Delegate Sub USER_Parameter_Uebergeben(ByVal e As String)
End Class
