Namespace Tests

    ''' <summary>The info hub: system, place, weather and news, and its panels.</summary>
    Public Class InfoHubTests

        ''' <summary>
        ''' The expected place, weather and news texts come from the data files that StartServer
        ''' copies into the work folder before each test, so editing those files means editing these
        ''' checks.
        ''' </summary>
        Public Sub Hub_shows_system_place_weather_and_news_from_the_services()
            StartServer()
            Helper.Show()
            ' In a WinForms Controls collection a lower child index is nearer the front, so this
            ' holds only while Infbtn is drawn over the progress bar.
            Check(Helper.scheduleGroupBox.Controls.GetChildIndex(Helper.Infbtn) < Helper.scheduleGroupBox.Controls.GetChildIndex(Helper.ProgressBar1), "Info Hub >> in front of the progress bar")
            ClickOn(Helper.Infbtn)
            Check(Helper.Infobox.Location = New Point(205, -2) AndAlso Helper.Statusgroupbox.Location = New Point(205, 297) AndAlso Helper.ClientSize.Width >= Helper.Infobox.Right, "the hub and the Status panel beside the bar")
            ' The services answer asynchronously, so WaitFor pumps the message loop until the
            ' weather has arrived and latenews no longer reads "Latest News".
            WaitFor(Function() Helper.Weatherdescription.Text = "Partly cloudy" AndAlso Helper.latenews.Text <> "Latest News", "place, weather and news")
            Check(Helper.tbPublicIP.Text.Contains("127.0.0.1") AndAlso Helper.tbPublicIP.Text.Contains("Lisbon, Portugal"), "public IP and place, got " & Helper.tbPublicIP.Text)
            Check(Helper.lbNowDegree2.Text = "+18°C" AndAlso Helper.Humidity.Text = "72%", "temperature and humidity")
            Check(Helper.Cpusage.Text.EndsWith("%") AndAlso Helper.ramusage2.Text.EndsWith("%") AndAlso Helper.diskusage2.Text.EndsWith("%") AndAlso Helper.Lastupdate.Text.Contains(":"), "CPU, RAM, disk and the update time")
            Check(Helper.latenews.Text = "Harbour bridge reopens after repairs", "the first news item")
            ClickOn(Helper.infbtn2)
            Check(Helper.ClientSize = New Size(207, 367) AndAlso Helper.Infobox.Location = New Point(920, 390), "closed")
        End Sub

        Public Sub Panels_step_round_at_both_ends()
            StopServer()
            Helper.Show()
            ClickOn(Helper.Infbtn)
            ' Stepping left from the first panel wraps round to the last; the shown panel sits at
            ' (205, 297) and each hidden one is parked at a position of its own, as the checks
            ' name.
            ClickOn(Helper.btnLeft)
            Check(Helper.Newsgroupbox.Location = New Point(205, 297) AndAlso Helper.Statusgroupbox.Location = New Point(920, 705), "left of the first is the last")
            ClickOn(Helper.btnRight4)
            Check(Helper.Statusgroupbox.Location = New Point(205, 297) AndAlso Helper.Newsgroupbox.Location = New Point(1146, 799), "right of the last is the first")
            ClickOn(Helper.btnRight)
            ClickOn(Helper.btnRight2)
            Check(Helper.PCstatusgroupbox.Location = New Point(205, 297) AndAlso Helper.Weathergroupbox.Location = New Point(1145, 711), "Status, Weather, then PC status")
        End Sub

        Public Sub Services_that_do_not_answer_are_shown_as_unavailable()
            StartServer()
            File.WriteAllText(Path.Combine(Work, "data", "weather.txt"), "")
            Helper.Show()
            ClickOn(Helper.RefreshIPbtn)
            WaitFor(Function() Helper.Weatherdescription2.Text = "Weather unavailable", "the weather unavailable")
            Check(Helper.tbPublicIP.Text.Contains("Lisbon, Portugal") AndAlso Helper.lbNowDegree.Text = "", "the place kept, no temperature")
            StopServer()
            ClickOn(Helper.RefreshIPbtn)
            WaitFor(Function() Helper.tbPublicIP.Text = "Public IP: unavailable", "the place unavailable")
            ' No sender is given, so Raise passes the form itself.
            Raise(Helper, "Timernews_Tick")
            WaitFor(Function() Helper.latenews2.Text = "News unavailable", "the news unavailable")
            Check(Helper.Cpusage2.Text.EndsWith("%"), "this machine's figures still shown")
        End Sub

        Public Sub News_link_opens_the_current_item_and_the_timer_shows_the_next()
            StartServer()
            Helper.Show()
            ClickOn(Helper.Infbtn)
            WaitFor(Function() Helper.latenews.Text = "Harbour bridge reopens after repairs", "the first item")
            ClickOn(Helper.clickhereformore)
            WaitForHostLog("open https://news.example/world/harbour-bridge")
            Raise(Helper, "Timernews_Tick", Helper.Timernews)
            WaitFor(Function() Helper.latenews2.Text = "Rail strike ends with new agreement", "the next item")
        End Sub
    End Class
End Namespace
