' Plays the host program's part: one UI thread with a main window, on which SolnoTia is created
' (so that its AsyncOperations post there) and its public calls are made.
Friend Module Host
    Private window As Form

    Private Sub EnsureStarted()
        If window IsNot Nothing Then Exit Sub
        Dim ready As New ManualResetEvent(False)
        Dim ui As New Thread(Sub()
                                 window = New Form()
                                 AddHandler window.Shown, Sub() ready.Set()
                                 Application.Run(window)
                             End Sub)
        ui.IsBackground = True
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ready.WaitOne()
    End Sub

    ' Runs f on the UI thread and returns its result.
    Function OnUi(Of T)(ByVal f As Func(Of T)) As T
        EnsureStarted()
        Return CType(window.Invoke(f), T)
    End Function

    Sub OnUiDo(ByVal a As Action)
        EnsureStarted()
        window.Invoke(a)
    End Sub

    ' Starts a call on the UI thread without waiting for it (a dialog's ShowDialog blocks).
    Sub Post(ByVal a As Action)
        EnsureStarted()
        window.BeginInvoke(a)
    End Sub

    Function Eventually(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Double = 5) As Boolean
        Dim until As DateTime = DateTime.Now.AddSeconds(seconds)
        Do
            If condition() Then Return True
            Thread.Sleep(50)
        Loop While DateTime.Now < until
        Return condition()
    End Function

    ' Waits for an open form of that name (or title, or class) and returns the newest.
    Function WaitForForm(ByVal nameOrText As String) As Form
        Dim found As Form = Nothing
        Eventually(Function()
                       found = OnUi(Function() Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Name = nameOrText OrElse f.Text = nameOrText OrElse f.GetType().Name = nameOrText))
                       Return found IsNot Nothing
                   End Function)
        Assert.IsNotNull(found, "no open form " & nameOrText)
        Return found
    End Function

    Function Ctl(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    Function TextOf(ByVal f As Form, ByVal name As String) As String
        Return OnUi(Function() Ctl(f, name).Text)
    End Function

    Sub Click(ByVal f As Form, ByVal name As String)
        OnUiDo(Sub() CType(Ctl(f, name), Button).PerformClick())
    End Sub
End Module
