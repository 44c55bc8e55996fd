' STAND-IN, NOT THE DEVICE: a plain console program that plays the Daltalin Ethernet relay/input module's side
' of the protocol as SolnoTia.vb writes and reads it, on 127.0.0.1, so that the library, its example and its
' tests run on a machine without the module. Every answer comes from what it was sent and its own state.
'
' Usage: mono DeviceStandIn.exe [port] [--model N] [--write-protect] [--sequence] [--inputs b1,b2,...]
'   port             where it listens (default 5000)
'   --model N        model number 26 to 50 (default 37, eight output bytes)
'   --write-protect  DIP switch 2 on: no network or user data is written, NewIP reads 2
'   --sequence       DIP switch 3 on: the sequence program is active
'   --inputs         the bytes on the inputs, for the models that have inputs (default 0)
' The watchdog counts its interval value in steps of 20 ms.
Module DeviceStandIn
    Const NameOfDevice As String = "Ethernet relay stand-in " ' 24 characters, then the type
    Private model As Integer = 37
    Private writeProtect, sequence As Boolean
    Private outputs(), inputs(), fallback() As Byte
    Private watchdogActive, triggered As Boolean
    Private interval As Integer = 27
    Private lastPing As DateTime
    Private ip, mask, gateway, devicePort As String
    Private newIP As Integer
    Private ReadOnly users(2)() As String
    Private ReadOnly state As New Object()
    Private ReadOnly replies As New BlockingCollection(Of String)()
    Private ReadOnly latin1 As Encoding = Encoding.GetEncoding(28591)

    Sub Main(ByVal args() As String)
        Dim port As Integer = 5000
        Dim given() As Byte = {}
        Dim i As Integer = 0
        While i < args.Length
            Select Case args(i)
                Case "--model" : i += 1 : model = CInt(args(i))
                Case "--write-protect" : writeProtect = True
                Case "--sequence" : sequence = True
                Case "--inputs" : i += 1 : given = args(i).Split(","c).Select(Function(b) CByte(b)).ToArray()
                Case Else : port = CInt(args(i))
            End Select
            i += 1
        End While
        Dim counts() As Integer = ByteCounts(model)
        ReDim outputs(counts(0) - 1), fallback(counts(0) - 1), inputs(counts(1) - 1)
        Array.Copy(given, inputs, Math.Min(given.Length, inputs.Length))
        ip = "127.0.0.1" : mask = "255.0.0.0" : gateway = "127.0.0.1" : devicePort = CStr(port)

        Dim watcher As New Thread(AddressOf Watch) With {.IsBackground = True}
        watcher.Start()
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("Device stand-in, model " & model & ", listening on 127.0.0.1:" & port)
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Console.WriteLine("connected")
                Serve(client.GetStream())
                Console.WriteLine("disconnected")
            End Using
        Loop
    End Sub

    ' Output and input bytes of each model group, as SolnoTia reads them.
    Private Function ByteCounts(ByVal m As Integer) As Integer()
        Select Case m
            Case 26 To 30 : Return {1, 0}
            Case 31 To 33 : Return {2, 0}
            Case 34 To 36 : Return {4, 0}
            Case 37 To 39 : Return {8, 0}
            Case 40 : Return {0, 0}
            Case 41 : Return {0, 1}
            Case 42 : Return {0, 2}
            Case 43 : Return {0, 4}
            Case 44 : Return {0, 8}
            Case 45, 46 : Return {1, 1}
            Case 47, 48 : Return {2, 2}
            Case 49, 50 : Return {4, 4}
        End Select
        Throw New ArgumentException("the model must be 26 to 50")
    End Function

    ' One connection: the first message, then a status about every 500 ms and the replies, never two at once.
    Private Sub Serve(ByVal stream As NetworkStream)
        Dim closed As Boolean = False
        Dim dropped As String = Nothing
        While replies.TryTake(dropped) : End While
        Dim reader As New Thread(Sub()
                                     Listen(stream)
                                     closed = True
                                 End Sub) With {.IsBackground = True}
        reader.Start()
        Dim message As String = FirstConnect()
        Dim nextStatus As DateTime = DateTime.Now.AddMilliseconds(500)
        Do
            Try
                Dim bytes() As Byte = latin1.GetBytes(message & vbCrLf)
                stream.Write(bytes, 0, bytes.Length)
            Catch ex As Exception
                Exit Do
            End Try
            Thread.Sleep(150)
            message = Nothing
            Do Until closed OrElse replies.TryTake(message, 50) OrElse DateTime.Now >= nextStatus
            Loop
            If message Is Nothing Then
                message = Status()
                nextStatus = DateTime.Now.AddMilliseconds(500)
            End If
        Loop Until closed
    End Sub

    ' Reads the commands, each ended by CR LF.
    Private Sub Listen(ByVal stream As NetworkStream)
        Dim buffer(1023) As Byte
        Dim pending As String = ""
        Try
            Do
                Dim count As Integer = stream.Read(buffer, 0, buffer.Length)
                If count = 0 Then Exit Do
                pending &= latin1.GetString(buffer, 0, count)
                Dim cut As Integer = pending.LastIndexOf(vbLf)
                If cut < 0 Then Continue Do
                For Each line As String In pending.Substring(0, cut).Split(CChar(vbLf))
                    If line.Trim() <> "" Then Handle(line.Trim())
                Next
                pending = pending.Substring(cut + 1)
            Loop
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Handle(ByVal line As String)
        Dim f() As String = line.Split("|"c)
        If f(0) <> "0" OrElse f(2) <> "2" Then Console.WriteLine("<- " & line)
        SyncLock state
            Try
                Select Case f(0)
                    Case "0"
                        If f(1) = "0" Then
                            watchdogActive = False
                        ElseIf f(2) = "0" Then ' hardware reset: the watchdog's time starts anew
                            Array.Clear(outputs, 0, outputs.Length)
                            triggered = False
                            lastPing = DateTime.Now
                            replies.Add("HWReset")
                        ElseIf f(2) = "1" Then ' watchdog on: interval, then the fallback bytes
                            watchdogActive = True
                            interval = CInt(f(3))
                            Array.Clear(fallback, 0, fallback.Length)
                            SetBytes(fallback, f, 5)
                            lastPing = DateTime.Now
                        Else ' ping
                            lastPing = DateTime.Now
                        End If
                    Case "1"
                        SetBytes(outputs, f, 1)
                    Case "2"
                        If Not writeProtect Then
                            ip = f(1) : mask = f(2) : gateway = f(3) : devicePort = f(4)
                            newIP = 1
                        End If
                    Case "4"
                        newIP = 0
                    Case "5"
                        If Not writeProtect Then users(CInt(f(5)) - 1) = {f(1), f(2), f(3), f(4)}
                    Case "7"
                        Dim erased As String = New String(ChrW(255), 16)
                        Dim user() As String = If(users(CInt(f(1)) - 1), {erased, erased, erased, erased})
                        replies.Add("GetUSERLogin|" & String.Join("|", user) & "|")
                End Select
            Catch ex As Exception
                Console.WriteLine("not understood: " & ex.Message)
            End Try
        End SyncLock
    End Sub

    Private Sub SetBytes(ByVal target() As Byte, ByVal f() As String, ByVal first As Integer)
        For k As Integer = 0 To target.Length - 1
            If first + k < f.Length AndAlso f(first + k) <> "" Then target(k) = CByte(f(first + k))
        Next
    End Sub

    ' The watchdog trips when no ping came for longer than its interval: the outputs take the fallback bytes.
    Private Sub Watch()
        Do
            Thread.Sleep(20)
            SyncLock state
                If watchdogActive AndAlso Not triggered AndAlso (DateTime.Now - lastPing).TotalMilliseconds > interval * 20 Then
                    triggered = True
                    Array.Copy(fallback, outputs, outputs.Length)
                    Console.WriteLine("watchdog tripped")
                End If
            End SyncLock
        Loop
    End Sub

    Private Function Watchdog() As IEnumerable(Of String)
        Return outputs.Select(Function(b) CStr(b)).Concat({If(watchdogActive, "1", "0"), CStr(interval), If(triggered, "1", "0")})
    End Function

    Private Function FirstConnect() As String
        SyncLock state
            Dim f As New List(Of String) From {model & "FirstConnect", NameOfDevice & "ETH-" & model}
            If outputs.Length > 0 Then f.AddRange(Watchdog())
            f.AddRange({ip, mask, gateway, devicePort, If(sequence, "1", "0"), "SN" & model & "-" & devicePort, "02-00-7F-00-00-01"})
            Return String.Join("|", f)
        End SyncLock
    End Function

    Private Function Status() As String
        SyncLock state
            Dim f As New List(Of String) From {model & "Continuous"}
            f.AddRange(inputs.Select(Function(b) CStr(b)))
            If outputs.Length > 0 Then f.AddRange(Watchdog())
            f.Add(If(writeProtect, "2", CStr(newIP)))
            Return String.Join("|", f)
        End SyncLock
    End Function
End Module
