' Runs the program's windows as the program does: on one thread with a message loop, where
' My.Forms keeps its default instances. Tests hand work to that thread and wait for what the
' timers and the engine stand-in bring. The web stand-in is started here and is the proxy.
Imports System.IO
Imports System.Net
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Ui

    Friend ReadOnly Folder As String = Path.GetDirectoryName(GetType(Ui).Assembly.Location)
    Friend ReadOnly Errors As New List(Of Exception)
    Private marshal As Control
    Private ReadOnly web As Process

    Sub New()
        Dim free As New Sockets.TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Dim port = CType(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
        web = Process.Start("mono", """" & Path.Combine(Folder, "web.exe") & """ " & port)
        AddHandler AppDomain.CurrentDomain.DomainUnload, AddressOf Finish
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & port)
        WaitFor(Function() Connects(port))
        ' The thread uses no field of this module before its initializer ends, or both would wait.
        Dim ready As New ManualResetEvent(False)
        Dim created As Control = Nothing
        Dim thread As New Thread(
            Sub()
                AddHandler Application.ThreadException, AddressOf Failed
                created = New Control()
                created.CreateControl()
                ready.Set()
                Application.Run()
            End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        ready.WaitOne()
        marshal = created
    End Sub

    ''' <summary>Closes the windows and ends the loop, so that no control is left to finalizers.</summary>
    Private Sub Finish(ByVal sender As Object, ByVal e As EventArgs)
        Run(Sub()
                CloseAll()
                Application.ExitThread()
            End Sub)
        web.Kill()
    End Sub

    Private Sub CloseAll()
        For Each open In Application.OpenForms.Cast(Of Form)().ToList()
            open.Dispose()
        Next
        ' The default instances that timers made without showing them, such as AboutBox1.
        For Each instance In My.Forms.GetType().GetProperties()
            instance.SetValue(My.Forms, Nothing)
        Next
    End Sub

    Private Sub Failed(ByVal sender As Object, ByVal e As ThreadExceptionEventArgs)
        Errors.Add(e.Exception)
    End Sub

    Private Function Connects(ByVal port As Integer) As Boolean
        Try
            Using client As New Sockets.TcpClient("127.0.0.1", port)
                Return True
            End Using
        Catch ex As Sockets.SocketException
            Return False
        End Try
    End Function

    ''' <summary>Runs work on the program's thread.</summary>
    Friend Sub Run(ByVal work As Action)
        marshal.Invoke(work)
    End Sub

    Friend Function Read(Of T)(ByVal work As Func(Of T)) As T
        Return CType(marshal.Invoke(work), T)
    End Function

    ''' <summary>Waits, while the program's thread runs, until the condition holds there.</summary>
    Friend Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal what As String = "the condition")
        Dim limit = DateTime.Now.AddSeconds(20)
        Do Until If(marshal Is Nothing, condition(), Read(condition))
            If Errors.Count > 0 Then Throw New Exception("The program failed while waiting for " & what, Errors(0))
            If DateTime.Now > limit Then Throw New TimeoutException("Timed out waiting for " & what)
            Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>
    ''' A start, as a user's next start: every window closed, the settings reset, or, for a start
    ''' that is not fresh, My.Application's shutdown raised as at the program's exit and the settings
    ''' read back from disk; then the given ones stored, My.Forms' Form1 shown and its first page loaded.
    ''' </summary>
    Friend Sub Start(Optional ByVal homepage As String = "http://start.test/home", Optional ByVal settings As Action = Nothing,
                     Optional ByVal fresh As Boolean = True)
        Run(Sub()
                CloseAll()
                If fresh Then
                    My.Settings.Reset()
                Else
                    My.Application.GetType().GetMethod("OnShutdown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(My.Application, Nothing)
                    My.Settings.Reload()
                End If
                My.Settings.Homepage = homepage
                If settings IsNot Nothing Then settings()
                My.Settings.Save()
                Errors.Clear()
                My.Forms.Form1.Show()
            End Sub)
        WaitLoaded(homepage)
    End Sub

    Friend ReadOnly Property MainForm As Form1
        Get
            Return My.Forms.Form1
        End Get
    End Property

    ''' <summary>The selected tab's browser, as the program's handlers find it.</summary>
    Friend Function Browser() As WebBrowser
        Return CType(My.Forms.Form1.TabControl1.SelectedTab.Controls(0), WebBrowser)
    End Function

    ''' <summary>Waits until the selected tab has loaded the address and Done has run.</summary>
    Friend Sub WaitLoaded(ByVal url As String)
        WaitFor(Function() Not Browser().IsBusy AndAlso Browser().Url IsNot Nothing AndAlso
                    Browser().Url.ToString() = New Uri(url).ToString() AndAlso
                    My.Forms.Form1.ComboBox1.Text = Browser().Url.ToString(), "a load of " & url)
    End Sub

    ''' <summary>Raises a control's protected On... method, as a click or key press does.</summary>
    Friend Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic,
            Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    ''' <summary>Runs work with the web out of reach: the proxy of each new request refuses connections.</summary>
    Friend Sub Offline(ByVal work As Action)
        Dim online = WebRequest.DefaultWebProxy
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:1")
        Try
            work()
        Finally
            WebRequest.DefaultWebProxy = online
        End Try
    End Sub

    Friend Sub PressEnter(ByVal target As Object)
        Raise(target, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

End Module
