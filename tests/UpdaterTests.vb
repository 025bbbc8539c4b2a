Namespace Tests

    ''' <summary>The Updater (Program.vb, run as Updater.exe) and Helper's update handlers.</summary>
    Public Class UpdaterTests

        ''' <summary>
        ''' Path of the installed Helper.exe under the work folder. The tests overwrite this file,
        ''' and EndNewBuild finds the running build by looking for this path in a process command
        ''' line.
        ''' </summary>
        Private Shared ReadOnly App As String = Path.Combine(Work, "app", "Helper.exe")

        ''' <summary>
        ''' Runs Updater.exe under mono with the given arguments and returns everything it printed.
        ''' The url reaches the updater through an environment variable. The usage tests pass an
        ''' empty url because they never get as far as a download.
        ''' </summary>
        Private Shared Function RunUpdater(url As String, ParamArray args As String()) As String
            ' Each argument is wrapped in double quotes, so a path containing spaces stays one
            ' argument.
            Dim start As New ProcessStartInfo("mono", """" & Path.Combine(Root, "updater", "bin", "Debug", "net48", "Updater.exe") & """ " & String.Join(" ", args.Select(Function(a) """" & a & """"))) With {
                .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardInput = True}
            ' The variable is set on the start info, so only the child process sees it.
            start.EnvironmentVariables("LANVEVIO_UPDATE_URL") = url
            Dim output As New Text.StringBuilder()
            Using updater = Process.Start(start)
                ' The new build it starts keeps the output open, so the lines are read as they come.
                AddHandler updater.OutputDataReceived, Sub(sender, line)
                                                           ' OutputDataReceived runs on another thread, so
                                                           ' appending and the final read of the builder share
                                                           ' a lock.
                                                           SyncLock output
                                                               output.AppendLine(line.Data)
                                                           End SyncLock
                                                       End Sub
                updater.BeginOutputReadLine()
                ' Closing standard input at once means the updater never waits on the console for
                ' input.
                updater.StandardInput.Close()
                ' The wait is capped at 60 seconds and its result is not checked, so a hung
                ' updater still returns whatever output has arrived so far.
                updater.WaitForExit(60000)
                ' This short pause lets the asynchronous reader deliver the last lines after the
                ' process exits.
                Threading.Thread.Sleep(300)
            End Using
            SyncLock output
                Return output.ToString()
            End SyncLock
        End Function

        ''' <summary>The installed program folder, and the latest build that the stand-in serves.</summary>
        Private Shared Sub Builds()
            ' The compiled build and its dependencies are copied into the program folder.
            ' Helper.exe is then overwritten with a text marker, so a test can tell the installed
            ' build apart from the downloaded one.
            StartServer()
            Dim build As String = Path.Combine(Root, "src", "bin", "Debug", "net48")
            Directory.CreateDirectory(Path.GetDirectoryName(App))
            For Each file In Directory.GetFiles(build)
                IO.File.Copy(file, Path.Combine(Path.GetDirectoryName(App), Path.GetFileName(file)), True)
            Next
            File.WriteAllText(App, "the installed build")
            ' The real executable goes to the data folder, and it is what a download of Helper.exe
            ' returns.
            File.Copy(Path.Combine(build, "Helper.exe"), Path.Combine(Work, "data", "Helper.exe"), True)
        End Sub

        ''' <summary>Waits for the new build to run from the program folder, then ends it.</summary>
        Private Shared Sub EndNewBuild()
            Dim pid As Integer = 0
            WaitFor(Function()
                        ' Each all-digit folder under /proc is a process id, and the test's own
                        ' process is skipped. The match is the process whose command line holds
                        ' App but not Updater.exe, so the updater itself is never picked.
                        pid = Directory.GetDirectories("/proc").Select(Function(d) Path.GetFileName(d)).Where(Function(d) d.All(AddressOf Char.IsDigit) AndAlso CInt(d) <> Process.GetCurrentProcess().Id).
                            FirstOrDefault(Function(d) File.Exists("/proc/" & d & "/cmdline") AndAlso File.ReadAllText("/proc/" & d & "/cmdline").Contains(App) AndAlso Not File.ReadAllText("/proc/" & d & "/cmdline").Contains("Updater.exe"))
                        Return pid <> 0
                    End Function, "the new build started")
            ' The started build is killed, so it does not outlive the test.
            Process.GetProcessById(pid).Kill()
        End Sub

        Public Sub Update_backs_up_downloads_replaces_starts_the_new_build_and_removes_the_backup()
            Builds()
            Dim output As String = RunUpdater(ServerPrefix & "Helper.exe", App)
            Check(output.Contains("Update installed successfully!") AndAlso output.Contains("Update complete!"), "a complete update: " & output)
            ' A successful run leaves the program file byte-for-byte equal to the served build and
            ' removes the .bak copy.
            Check(File.ReadAllBytes(App).SequenceEqual(File.ReadAllBytes(Path.Combine(Work, "data", "Helper.exe"))) AndAlso Not File.Exists(App & ".bak"), "the new build in place, no backup left")
            EndNewBuild()
        End Sub

        Public Sub Failed_download_is_tried_three_times_and_the_backup_restored()
            Builds()
            ' The data folder has no missing.exe, so every attempt fails.
            Dim output As String = RunUpdater(ServerPrefix & "missing.exe", App)
            Check(output.Contains("Attempt 3 of 3") AndAlso output.Contains("Failed to download update after 3 attempts") AndAlso output.Contains("Previous version restored successfully."), output)
            Check(File.ReadAllText(App) = "the installed build" AndAlso Not File.Exists(App & ".bak"), "the installed build kept")
        End Sub

        Public Sub File_under_10_KB_is_refused_and_the_backup_restored()
            Builds()
            ' "too small" is 9 bytes, which is below the 10 KB limit and is the size the expected
            ' message reports.
            File.WriteAllText(Path.Combine(Work, "data", "Helper.exe"), "too small")
            Dim output As String = RunUpdater(ServerPrefix & "Helper.exe", App)
            Check(output.Contains("Downloaded file is too small (9 bytes). Update aborted.") AndAlso output.Contains("Previous version restored successfully."), output)
            Check(File.ReadAllText(App) = "the installed build", "the installed build kept")
        End Sub

        Public Sub No_argument_prints_the_usage_and_a_missing_path_an_error()
            Check(RunUpdater("").Contains("Usage: Updater.exe ""<path-to-Helper.exe>"""), "the usage line")
            ' The folder "none" is never created, so the target path cannot exist.
            Check(RunUpdater("", Path.Combine(Work, "none", "Helper.exe")).Contains("Error: Target application not found at: "), "the error")
        End Sub

        Public Sub New_version_label_starts_the_updater_on_Helpers_own_path_and_ends_Helper()
            Builds()
            ' The process-wide variable is inherited by the updater that Helper starts.
            Environment.SetEnvironmentVariable("LANVEVIO_UPDATE_URL", ServerPrefix & "Helper.exe")
            Helper.Show()
            ' The private exePath field is set through reflection, so the updater replaces the
            ' test install instead of the running test binary.
            GetType(Helper).GetField("exePath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Helper, App)
            ClickOn(Helper.Newversionnotify)
            ' Helper closes every form after starting the updater.
            WaitFor(Function() Application.OpenForms.Count = 0, "Helper ended")
            EndNewBuild()
        End Sub
    End Class
End Namespace
