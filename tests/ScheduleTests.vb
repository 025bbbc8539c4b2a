Imports Microsoft.Win32

Namespace Tests

    ''' <summary>The schedule, the blocking timer, the account and network timers, the shortcuts.</summary>
    Public Class ScheduleTests

        ''' <summary>Turn On at the time given, or now (well inside a minute); Turn Off at offTime.</summary>
        Private Shared Sub PremiumSchedule(offTime As Date, Optional onTime As Date? = Nothing)
            ' The on time defaults to now, so waiting until the seconds are below 50 leaves the
            ' schedule ticks room inside the same minute; this can take up to ten seconds, within
            ' the fifteen allowed.
            WaitFor(Function() Date.Now.Second < 50, "a time well inside the minute", 15)
            ' login stops the Premium gate once an account is premium.
            Helper.Getpremiumtimeron.Stop()
            Helper.Getpremiumtimeroff.Stop()
            Helper.UseteamsBox.Checked = True
            Helper.UseZoomBox.Checked = True
            ' onTime is nullable; when it is Nothing the on time is now.
            Helper.TurnonPicker1.Value = If(onTime, Date.Now)
            Helper.TurnoffPicker1.Value = offTime
            Helper.TurnON.Checked = True
            Helper.TurnOFF.Checked = True
        End Sub

        Private Shared Function Running(programPath As String) As Boolean
            Return Process.GetProcessesByName(Path.GetFileNameWithoutExtension(programPath)).Length > 0
        End Function

        ''' <summary>
        ''' No day box is ticked here, so even with the on time now a schedule tick must leave Teams
        ''' unstarted.
        ''' </summary>
        Public Sub Nothing_opens_on_a_day_that_is_not_ticked()
            StopServer()
            InstallHostProgram(HelperField("teamspath"))
            PremiumSchedule(Date.Now.AddHours(2))
            Threading.Thread.Sleep(1500)
            WaitFor(Function() Helper.appstatus.Text = "Active", "a schedule tick")
            Check(Not Running(HelperField("teamspath")), "Teams not started")
        End Sub

        Public Sub Turn_On_opens_and_Turn_Off_closes_the_ticked_programs_but_not_during_a_meeting()
            StopServer()
            Helper.Show()
            Dim teams As String = HelperField("teamspath"), zoom As String = HelperField("zoompath")
            InstallHostProgram(teams)
            InstallHostProgram(zoom)
            Dim days = {Helper.SunBox, Helper.MonBox, Helper.TueBox, Helper.WedBox, Helper.ThuBox, Helper.FriBox, Helper.SatBox}
            ' DayOfWeek counts Sunday as 0, matching the array's order, so on a Wednesday (3)
            ' WedBox is ticked.
            days(Date.Now.DayOfWeek).Checked = True
            PremiumSchedule(Date.Now.AddHours(2))
            WaitForHostLog("start Teams")
            WaitForHostLog("start Zoom")
            Check(Not File.ReadAllLines(HostLog).Contains("start ms-teams"), "New Teams, not ticked, not started")
            ' The subkey name is Zoom's path with every "/" turned into "#"; a start time with a
            ' zero stop time is what this test sets to have Zoom counted as in a meeting.
            Dim meeting As String = "Software\Microsoft\Windows\CurrentVersion\CapabilityAccessManager\ConsentStore\microphone\NonPackaged\" & zoom.Replace("/", "#")
            Using key = Registry.CurrentUser.CreateSubKey(meeting)
                key.SetValue("LastUsedTimeStart", 133000000000000000L, RegistryValueKind.QWord)
                key.SetValue("LastUsedTimeStop", 0L, RegistryValueKind.QWord)
            End Using
            ' Moving Turn Off to now makes the schedule close the ticked programs, and Zoom, in
            ' its meeting, is expected to stay open.
            Helper.TurnoffPicker1.Value = Date.Now
            WaitFor(Function() Not Running(teams), "Teams closed")
            Check(Running(zoom) AndAlso Helper.inmeetingzoom.Visible AndAlso Not Helper.inmeetingskype.Visible, "Zoom left open in its meeting, marked on its row")
            Helper.Forceturnoffcheckbox.Checked = True
            ' Turn Off is pushed three hours ahead until hasTurnedOff clears, so that setting it
            ' to now again runs the closing once more, this time forced.
            Helper.TurnoffPicker1.Value = Date.Now.AddHours(3)
            WaitFor(Function() Not CBool(HelperField("hasTurnedOff")), "the Turn Off time passed")
            Helper.TurnoffPicker1.Value = Date.Now
            WaitFor(Function() Not Running(zoom), "Zoom closed when forced")
            ' Removes the meeting mark so later tests find none.
            Registry.CurrentUser.DeleteSubKeyTree(meeting)
        End Sub

        Public Sub Turn_On_waits_for_the_account_and_is_Premium_for_a_Free_account()
            StopServer()
            Helper.TurnON.Checked = True
            ' The gate is ticked before login has run, so the account is not known yet.
            Raise(Helper, "Getpremiumtimer_Tick", Helper.Getpremiumtimeron)
            Check(Helper.TurnON.Checked, "kept while the account is not known yet")
            login.Show()
            WaitFor(Function() Helper.Visible, "Helper's window")
            WaitFor(Function() Not Helper.TurnON.Checked, "Turn On unticked")
            Check(Application.OpenForms.OfType(Of ShowTrialPopup)().Any(), "the Premium popup")
        End Sub

        Public Sub Blocking_timer_counts_down_holds_while_paused_and_stops_the_activity_keeping()
            Helper.Show()
            ' Two minutes start at 00:02:00, so the first tick shows 00:01:5x.
            Helper.MinutesNumericUpDown1.Value = 2
            ClickOn(Helper.StartCD)
            WaitFor(Function() Helper.lblCountdown.Text.StartsWith("00:01:5"), "the countdown")
            ClickOn(Helper.PauseCD)
            Dim paused As String = Helper.lblCountdown.Text
            Threading.Thread.Sleep(1500)
            ' Pumps the message loop so any pending countdown tick would have run before the label
            ' is compared.
            Application.DoEvents()
            Check(Helper.lblCountdown.Text = paused AndAlso Helper.UnpauseCD.Visible, "held while paused at " & paused)
            ClickOn(Helper.UnpauseCD)
            WaitFor(Function() Helper.lblCountdown.Text <> paused, "counting again")
            Helper.MinutesNumericUpDown1.Value = 0
            ClickOn(Helper.StartCD)
            WaitFor(Function() Helper.Disablebox.Checked, "the activity keeping stopped at zero")
            Check(Helper.appstatus.Text = "Disabled" OrElse Helper.lblCountdown.Text = "00:00:00", "shown as stopped")
        End Sub

        Public Sub Account_check_applies_the_servers_type_and_its_interval_switches()
            StartOnline()
            ClickOn(Helper.timecheckchanger)
            ' Each click toggles the check interval: 10,000 ms, then 4 × 3,600,000 = 14,400,000
            ' ms.
            Check(Helper.Timercheck.Interval = 10000, "10 s")
            ClickOn(Helper.timecheckchanger)
            Check(Helper.Timercheck.Interval = 14400000, "4 h")
            ' AccountText answers Free for an ID not in blacklist.txt, so setting another type
            ' first makes the tick see, and log, a change.
            Helper.Accountype_label.Text = "Freemium"
            Raise(Helper, "Timercheck_Tick")
            WaitFor(Function() Helper.Accountype_label.Text = "Free", "the server's type")
            Check(Helper.Debugtextbox.Text.Contains("Account type changed: Freemium -> Free"), "logged")
        End Sub

        Public Sub Network_status_follows_the_account_server()
            StopServer()
            Raise(Helper, "Timer_connection_Tick")
            WaitFor(Function() Helper.Network_status_label.Text = "Offline", "Offline")
            StartServer()
            Raise(Helper, "Timer_connection_Tick")
            WaitFor(Function() Helper.Network_status_label.Text = "Online", "Online")
        End Sub

        Public Sub Shortcut_starts_its_program_and_a_missing_one_is_logged()
            StopServer()
            InstallHostProgram(HelperField("zoompath"))
            Helper.Show()
            ' Deleting the log first lets WaitForHostLog see only this click's line.
            File.Delete(HostLog)
            Helper.Zoom_button.PerformClick()
            WaitForHostLog("start Zoom")
            Helper.MSskipe_button.PerformClick()
            Check(Helper.Debugtextbox.Text.Contains("Could not start"), "Skype, not installed, logged")
            For Each zoomProcess In Process.GetProcessesByName("Zoom")
                zoomProcess.Kill()
            Next
        End Sub

        Public Sub Status_shows_time_left_and_randomized_times_stay_within_ten_minutes()
            StopServer()
            Helper.MonBox.Checked = True
            PremiumSchedule(Date.Today.AddHours(17), Date.Today.AddHours(9))
            Raise(Helper, "CountdownTimerbeginend_Tick")
            WaitFor(Function() Helper.timelefttolabel.Text.StartsWith("Opening in ") AndAlso Helper.timelefttolabel2.Text.StartsWith("Closing in "), "time left")
            Helper.RandomizeTurnONOFFbox.Checked = True
            Raise(Helper, "RecalculationTimer_Tick")
            ' The drawn time must lie within ten minutes either side of 09:00; for example 08:52
            ' differs by 8 minutes and passes.
            Dim drawn = TimeSpan.Parse(CStr(HelperField("randomizedBeginTime")))
            Check(Math.Abs((drawn - New TimeSpan(9, 0, 0)).TotalMinutes) <= 10, "within 10 minutes of 09:00, got " & drawn.ToString())
        End Sub
    End Class
End Namespace
