' Runs every Public Sub of the classes in Lanvevio.Tests on this one UI thread, in order, and ends
' with the line "N passed, N failed". The account server stand-in is started on port 8791 with a
' data folder of its own, and application data goes to a temporary folder.
Imports System.Reflection

Module TestRunner
    Public ReadOnly Work As String = Path.Combine(Path.GetTempPath(), "helpertests-" & Process.GetCurrentProcess().Id)
    Public Const ServerPrefix As String = "http://127.0.0.1:8791/"
    Public ReadOnly Root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
    ''' <summary>What the host program and browser stand-ins record (stubs/HostApp).</summary>
    Public ReadOnly HostLog As String = Path.Combine(Work, "host.log")
    Private server As Process
    ''' <summary>The texts of the message boxes and input boxes closed by AnswerDialogs.</summary>
    Public ReadOnly Dialogs As New List(Of String)
    ''' <summary>What AnswerDialogs types into the next input box.</summary>
    Public InputAnswer As String = ""
    Private WithEvents dialogTimer As New Timer With {.Interval = 150}

    <STAThread>
    Sub Main(args As String())
        Directory.CreateDirectory(Path.Combine(Work, "data"))
        Environment.SetEnvironmentVariable("LANVEVIO_SERVER", ServerPrefix)
        Environment.SetEnvironmentVariable("LANVEVIO_INFO_SERVER", ServerPrefix)
        Environment.SetEnvironmentVariable("HOME", Work)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(Work, ".config"))
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(Work, ".local", "share"))
        Directory.SetCurrentDirectory(Work)
        Environment.SetEnvironmentVariable("LANVEVIO_HOST_LOG", HostLog)
        Environment.SetEnvironmentVariable("PATH", Path.Combine(Root, "stubs", "browser") & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim passed As Integer = 0, failed As Integer = 0
        dialogTimer.Start()
        Try
            For Each type In GetType(TestRunner).Assembly.GetTypes().Where(Function(t) t.Namespace = "Lanvevio.Tests").OrderBy(Function(t) t.Name)
                For Each test In type.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).OrderBy(Function(m) m.MetadataToken)
                    If args.Length > 0 AndAlso Not args.Any(Function(a) (type.Name & "." & test.Name).Contains(a)) Then Continue For
                    Dialogs.Clear()
                    Try
                        test.Invoke(Activator.CreateInstance(type), Nothing)
                        passed += 1
                        Console.WriteLine("PASS " & type.Name & "." & test.Name)
                    Catch ex As TargetInvocationException
                        failed += 1
                        Console.WriteLine("FAIL " & type.Name & "." & test.Name & ": " & ex.InnerException.ToString() & vbLf & "Helper's log:" & vbLf & Helper.Debugtextbox.Text)
                    End Try
                    ResetForms()
                Next
            Next
        Finally
            StopServer()
            ' The host program stand-ins that the tests started run from the work folder.
            For Each started In Process.GetProcesses().Where(Function(p) File.Exists("/proc/" & p.Id & "/cmdline") AndAlso File.ReadAllText("/proc/" & p.Id & "/cmdline").Contains(Work) AndAlso p.Id <> Process.GetCurrentProcess().Id)
                started.Kill()
            Next
            Directory.Delete(Work, True)
        End Try
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Environment.Exit(If(failed = 0, 0, 1))
    End Sub

    ''' <summary>Answers every open message box (OK or Yes) or input box (InputAnswer) and records its text.</summary>
    Private Sub DialogTimer_Tick(sender As Object, e As EventArgs) Handles dialogTimer.Tick
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            Dim name As String = form.GetType().Name
            ' The Visual Basic runtime's input box is a plain Form.
            If name.Contains("MessageBox") OrElse form.GetType() Is GetType(Form) Then
                ' Mono's message box draws its text; it keeps it in the field msgbox_text.
                Dim message = form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Dialogs.Add(form.Text & " " & If(message?.GetValue(form), "") & " " & String.Join(" ", form.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                Dim box = form.Controls.OfType(Of TextBox)().FirstOrDefault()
                If box IsNot Nothing Then box.Text = InputAnswer
                Dim ok = form.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "OK" OrElse b.Text.Replace("&", "") = "Yes")
                If ok IsNot Nothing Then ok.PerformClick() Else form.Close()
            End If
        Next
    End Sub

    ''' <summary>Runs the message loop until the condition holds; fails after the timeout.</summary>
    Public Sub WaitFor(condition As Func(Of Boolean), what As String, Optional seconds As Integer = 15)
        Dim until As Date = Date.Now.AddSeconds(seconds)
        While Not condition()
            If Date.Now > until Then Throw New Exception("Timed out waiting for: " & what)
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Runs the message loop until the task ends.</summary>
    Public Sub RunAsync(task As Task)
        WaitFor(Function() task.IsCompleted, "the task")
        If task.IsFaulted Then Throw task.Exception
    End Sub

    ''' <summary>Clicks a control as the user would: its Click event and handlers.</summary>
    Public Sub ClickOn(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Waits until the host program and browser stand-ins have recorded the line.</summary>
    Public Sub WaitForHostLog(line As String)
        WaitFor(Function() File.Exists(HostLog) AndAlso File.ReadAllLines(HostLog).Contains(line), "the stand-in to record: " & line)
    End Sub

    ''' <summary>Runs one of a form's own event handlers, as its timer or control would.</summary>
    Public Sub Raise(form As Form, handler As String, Optional sender As Object = Nothing)
        form.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {If(sender, form), EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>A private field of Helper, such as the program paths it computes.</summary>
    Public Function HelperField(name As String) As Object
        Return GetType(Helper).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Helper)
    End Function

    ''' <summary>Puts the host program stand-in, bundled as a native program, at the path given.</summary>
    Public Sub InstallHostProgram(target As String)
        If File.Exists(target) Then Return
        Directory.CreateDirectory(Path.GetDirectoryName(target))
        Dim bundle = Process.Start(New ProcessStartInfo("mkbundle", "--simple --no-config --machine-config /etc/mono/4.5/machine.config -o """ & target & """ """ & Path.Combine(Root, "stubs", "HostApp", "bin", "Debug", "net48", "HostApp.exe") & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        bundle.StandardOutput.ReadToEnd()
        bundle.WaitForExit()
    End Sub

    Public Sub Check(condition As Boolean, what As String)
        If Not condition Then Throw New Exception("Expected: " & what)
    End Sub

    ''' <summary>Starts the account server stand-in with no accounts yet and blacklist.txt holding the given IDs.</summary>
    Public Sub StartServer(ParamArray blacklisted As String())
        StopServer()
        Dim data As String = Path.Combine(Work, "data")
        For Each name In {"product.txt", "places.txt", "weather.txt", "news.txt"}
            File.Copy(Path.Combine(Root, "stubs", "AccountServer", "data", name), Path.Combine(data, name), True)
        Next
        File.WriteAllLines(Path.Combine(data, "blacklist.txt"), blacklisted)
        File.Delete(Path.Combine(data, "accounts.txt"))
        File.Delete(Path.Combine(data, "requests.txt"))
        server = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AccountServer.exe") & """ " & ServerPrefix & " """ & data & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        WaitFor(Function() Ask("ping", "") = "OK", "the account server stand-in")
    End Sub

    ''' <summary>Starts Helper through login against the stand-in, as a user would.</summary>
    Public Sub StartOnline()
        StartServer()
        login.Show()
        WaitFor(Function() Helper.Visible, "Helper's window")
    End Sub

    Public Sub StopServer()
        If server IsNot Nothing AndAlso Not server.HasExited Then server.Kill() : server.WaitForExit()
        server = Nothing
    End Sub

    ''' <summary>Asks the stand-in directly, as another machine would; "" when it does not answer.</summary>
    Public Function Ask(action As String, query As String) As String
        Try
            Using client As New Net.WebClient()
                Return client.DownloadString(ServerPrefix & action & "?" & query)
            End Using
        Catch ex As Net.WebException
            Return ""
        End Try
    End Function

    ''' <summary>Closes every form, so the next test gets new default instances.</summary>
    Public Sub ResetForms()
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        My.Forms.login = Nothing
        My.Forms.Helper = Nothing
        My.Forms.Referrals_program = Nothing
        My.Forms.Donation = Nothing
        My.Forms.SplashScreen1 = Nothing
        Application.DoEvents()
    End Sub
End Module
