<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs the launcher as the program joins it, against the stand-in server on this machine.
Module Ui
    Public ReadOnly Port As Integer = FreePort()
    Public ReadOnly Url As String = "http://127.0.0.1:" & Port & "/"
    Public ReadOnly Server As LauncherServer = StartServer()

    Private Function FreePort() As Integer
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
    End Function

    ' Serves a copy of the shipped data, its list naming this server's port.
    Private Function StartServer() As LauncherServer
        Dim shipped As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "server", "data")
        Dim data As String = NewFolder()
        For Each file As String In IO.Directory.GetFiles(shipped, "*", IO.SearchOption.AllDirectories)
            Dim copy As String = data & file.Substring(shipped.Length)
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(copy))
            IO.File.Copy(file, copy)
        Next
        Dim list As String = IO.Path.Combine(data, "servers", "list.json")
        IO.File.WriteAllText(list, IO.File.ReadAllText(list).Replace("http://127.0.0.1:8765/", Url))
        StartServer = New LauncherServer(data, Port)
        StartServer.Start()
    End Function

    Function NewFolder() As String
        NewFolder = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(NewFolder)
    End Function

    ' Runs a test on a UI thread of its own, in a working folder of its own: the thread gets its own
    ' MainForm and Form2 default instances (My.Forms is kept per thread) and, as the program's UI thread has,
    ' a synchronization context that brings the download callbacks back to it.
    Sub Run(ByVal body As Action, Optional ByVal language As String = "global")
        My.Settings("ServerListUrl") = Url & "servers/list.json"
        My.Settings("ApiUrl") = Url & "onayA/"
        My.Settings.language = language
        My.Settings.ShowIP = True
        Environment.CurrentDirectory = NewFolder()
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                WindowsFormsSynchronizationContext.AutoInstall = False
                Threading.SynchronizationContext.SetSynchronizationContext(New UiThreadContext())
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                End Try
                For Each form As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    form.Dispose()
                Next
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' Shows the main window and waits until its first timer has applied the language.
    Function Start() As MainForm
        Start = My.MyProject.Forms.MainForm
        Start.Show()
        Dim form As MainForm = Start
        Assert.True(WaitFor(Function() form.dilno.Text = My.Settings.language AndAlso Not form.diltimer.Enabled))
    End Function

    ' Pumps this thread's messages (timers, download callbacks) until the condition holds, 10 s at most.
    Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim until As Date = Date.Now.AddSeconds(10)
        While Not condition() AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
        Return condition()
    End Function

    ' Raises a control's event as the mouse does, through its On<Event> method.
    Sub Raise(ByVal control As Control, ByVal name As String)
        Dim handler As Reflection.MethodInfo = control.GetType().GetMethod("On" & name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        handler.Invoke(control, {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
    End Sub

    ' Clicks a control and lets the timers that the click starts run.
    Sub Click(ByVal control As Control)
        Raise(control, "Click")
        Pump()
    End Sub

    Sub Pump()
        For i As Integer = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Next
    End Sub
End Module

' Closes the modal dialogs (MsgBox) that open on this thread and keeps their titles and texts.
Class DialogCloser
    Inherits Timer
    Public ReadOnly Dialogs As New List(Of String)

    Sub New()
        Interval = 20
        Start()
    End Sub

    Protected Overrides Sub OnTick(ByVal e As EventArgs)
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If form.Modal Then
                Dim text As Reflection.FieldInfo = form.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                Dialogs.Add(form.Text & ": " & If(text Is Nothing, "", text.GetValue(form)))
                form.Close()
            End If
        Next
    End Sub
End Class

' Mono's WindowsFormsSynchronizationContext posts to the first UI thread of the process only (the program
' has no other): this one posts to the thread that made it.
Class UiThreadContext
    Inherits Threading.SynchronizationContext
    Private ReadOnly control As New Control()

    Sub New()
        control.CreateControl()
    End Sub

    Public Overrides Sub Post(ByVal callback As Threading.SendOrPostCallback, ByVal state As Object)
        control.BeginInvoke(callback, state)
    End Sub
End Class
