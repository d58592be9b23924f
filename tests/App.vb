''' <summary>
''' What the tests start, once for all of them: the site stand-in (Site.exe, a process of its own) on a
''' free port with a settings file of the tests' own, the engine stand-in (copied beside the tests,
''' where Mono's WebBrowser finds mono-webkit), and one UI thread on which every form is made and
''' used, as in the running program.
''' </summary>
Public Class App
    Implements IDisposable

    Public Shared SettingsFile As String = IO.Path.GetTempFileName()
    Public Shared ReadOnly Errors As New List(Of Exception)
    Private Shared ui As Control
    Private ReadOnly site As Process

    Public Sub New()
        Settings(New Dictionary(Of String, String))
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Dim info As New ProcessStartInfo("mono", "Site.exe " & port & " """ & SettingsFile & """")
        info.UseShellExecute = False
        info.WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory
        site = Process.Start(info)
        WaitFor(Function() Listening(port))
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & port)
        Dim ready As New Threading.ManualResetEvent(False)
        Dim thread As New Threading.Thread(Sub()
                                               AddHandler Application.ThreadException, Sub(sender, e) Errors.Add(e.Exception)
                                               ui = New Control()
                                               ui.CreateControl()
                                               ready.Set()
                                               Application.Run()
                                           End Sub)
        thread.IsBackground = True
        thread.Start()
        ready.WaitOne()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        site.Kill()
        IO.File.Delete(SettingsFile)
    End Sub

    Private Shared Function Listening(ByVal port As Integer) As Boolean
        Try
            Using client As New Net.Sockets.TcpClient("127.0.0.1", port)
                Return True
            End Using
        Catch ex As Net.Sockets.SocketException
            Return False
        End Try
    End Function

    ''' <summary>Writes the site stand-in's settings: its defaults, with the values given.</summary>
    Public Shared Sub Settings(ByVal values As Dictionary(Of String, String))
        Dim all As New Dictionary(Of String, String) From {{"id", "7654321"}, {"email", "tester@example.com"}, {"pass", "p@ss"},
            {"friends", "31"}, {"friends_online", "5"}, {"groups", "8"}, {"wall", "112"}, {"new_messages", "0"}, {"new_versions", "0"}}
        For Each pair In values
            all(pair.Key) = pair.Value
        Next
        IO.File.WriteAllLines(SettingsFile, all.Select(Function(pair) pair.Key & "=" & pair.Value).ToArray())
    End Sub

    ''' <summary>Runs the action on the UI thread.</summary>
    Public Shared Sub OnUi(ByVal action As Action)
        ui.Invoke(action)
    End Sub

    Public Shared Function OnUi(Of T)(ByVal read As Func(Of T)) As T
        Return CType(ui.Invoke(read), T)
    End Function

    ''' <summary>Waits up to 15 seconds until the condition, read on the UI thread, holds.</summary>
    Public Shared Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim clock As Stopwatch = Stopwatch.StartNew()
        Do Until If(ui Is Nothing, condition(), OnUi(condition))
            If clock.Elapsed.TotalSeconds > 15 Then Throw New TimeoutException("Condition not met. Errors on the UI thread: " & String.Join(" | ", Errors))
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>Waits until the browser has finished the page it was asked for.</summary>
    Public Shared Sub Loaded(ByVal browser As WebBrowser)
        WaitFor(Function() Not browser.IsBusy)
    End Sub

    ''' <summary>Runs the action on the UI thread without waiting for it (it may show a modal box).</summary>
    Public Shared Sub Later(ByVal action As Action)
        ui.BeginInvoke(action)
    End Sub

    ''' <summary>Opens the address in the browser and waits for the page.</summary>
    Public Shared Sub Go(ByVal browser As WebBrowser, ByVal url As String)
        OnUi(Sub() browser.Navigate(url))
        Loaded(browser)
    End Sub

    ''' <summary>Presses the button of the message box that the UI thread shows, and gives its text.</summary>
    Public Shared Function AnswerMessageBox(ByVal button As String) As String
        Dim box As Form = Nothing
        WaitFor(Function()
                    box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible)
                    Return box IsNot Nothing
                End Function)
        Dim text As String = OnUi(Function()
                                      Dim message As String = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                      box.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                                      Return message
                                  End Function)
        ' Lets the box's modal loop end before the test goes on.
        WaitFor(Function() Not Application.OpenForms.Cast(Of Form)().Contains(box))
        Threading.Thread.Sleep(200)
        Return text
    End Function

    ''' <summary>Raises an event of the tray icon as the desktop does (its raisers are private).</summary>
    Public Shared Sub TrayEvent(ByVal icon As NotifyIcon, ByVal raiser As String, ByVal e As EventArgs)
        OnUi(Sub() GetType(NotifyIcon).GetMethod(raiser, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(icon, New Object() {e}))
    End Sub

    Friend Shared ReadOnly Property Forms As WindowsApplication1.My.MyProject.MyForms
        Get
            Return WindowsApplication1.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The main window, shown and loaded as at the program's start.</summary>
    Public Shared Function Main() As Form1
        OnUi(Sub() Forms.Form1.Show())
        Dim form As Form1 = OnUi(Function() Forms.Form1)
        WaitFor(Function() form.hash <> "")
        Loaded(form.WebBrowser1)
        Return form
    End Function
End Class

<CollectionDefinition("App")>
Public Class AppCollection
    Implements ICollectionFixture(Of App)
End Class
