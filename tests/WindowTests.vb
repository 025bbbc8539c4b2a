Namespace Tests

    ''' <summary>Helper's window, its screens, links, config and development area.</summary>
    Public Class WindowTests

        Public Sub Minimize_hides_to_the_tray_icon_which_restores_and_pin_keeps_on_top()
            StartOnline()
            Helper.minimizebtn.PerformClick()
            Check(Not Helper.Visible AndAlso Helper.NotifyIcon1.Visible, "hidden, with the tray icon")
            ' NotifyIcon has no public way to raise a click, so its protected OnMouseClick is
            ' invoked through reflection with a left-button click.
            GetType(NotifyIcon).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Helper.NotifyIcon1, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
            Check(Helper.Visible AndAlso Not Helper.NotifyIcon1.Visible, "restored")
            ' The pin button toggles TopMost, so two clicks return the window to normal.
            ClickOn(Helper.btnPin)
            Check(Helper.TopMost, "on top")
            ClickOn(Helper.btnPin)
            Check(Not Helper.TopMost, "no longer on top")
        End Sub

        Public Sub Link_button_opens_the_panel_of_the_account_type_and_closes_it()
            StartOnline()
            Helper.Linkbtn.PerformClick()
            ' The Free panel moves to (218, -2), and the window is widened far enough to show its
            ' right edge.
            Check(Helper.LinksutilitiesfreeGroupBox.Location = New Point(218, -2) AndAlso Helper.ClientSize.Width >= Helper.LinksutilitiesfreeGroupBox.Right, "the Free panel in view")
            Helper.Linkbtn.PerformClick()
            ' Closing shrinks the window back to 207×367 and parks the panel at (344, 651),
            ' outside the client area.
            Check(Helper.ClientSize = New Size(207, 367) AndAlso Helper.LinksutilitiesfreeGroupBox.Location = New Point(344, 651), "closed and parked")
            ' A premium account type makes the same button show the premium panel, while the Free
            ' panel stays parked at top 651.
            Helper.UpdateInterface("Freemium")
            Helper.Linkbtn.PerformClick()
            Check(Helper.ClientSize.Width >= Helper.LinksutilitiespremiumGroupBox.Right AndAlso Helper.LinksutilitiesfreeGroupBox.Top = 651, "the premium panel for a premium type")
        End Sub

        Public Sub Screens_open_from_the_window()
            StartOnline()
            ClickOn(Helper.Referals_btn)
            ' The referral text carries the prices loaded from the server, and the affiliate code
            ' is 13 characters long.
            Check(Referrals_program.Visible AndAlso Referrals_program.RichTextBox1.Text.Contains("9€ for 1 year") AndAlso Referrals_program.Affiliate_code_textbox.Text.Length = 13, "Referrals with the server's prices and the code")
            ClickOn(Referrals_program.facebooklink)
            WaitForHostLog("open https://www.facebook.com/profile.php?id=100000000000001")
            Check(Referrals_program.Examples.Text.Contains("enter my code"), "the example to share")
            ClickOn(Helper.Donation_btn)
            Check(Donation.Visible AndAlso Donation.RichTextBox1.Text.Length > 100, "Donation with this month's message")
            Helper.Helpbtn.PerformClick()
            Check(SplashScreen1.Visible AndAlso SplashScreen1.Affiliate_textbox.Text.Contains(Helper.affiliate_code.Text) AndAlso SplashScreen1.Natidcontacts.Text.Contains(Helper._hwid), "About with the referral line and the ID")
            Helper.Premiumbtn.PerformClick()
            ' Last() picks the newest popup, because popups from earlier steps may still be open.
            Dim popup = Application.OpenForms.OfType(Of ShowTrialPopup)().Last()
            Check(popup.btnYes.Text = "Limited Time Plan" AndAlso popup.txtMessage.Text.Contains("20€ for lifetime"), "the plans popup")
            ' Only the label text is changed here, so the trial click is expected to read it to
            ' choose the offline popup.
            Helper.Network_status_label.Text = "Offline"
            ClickOn(Helper.Trial_label)
            Check(Application.OpenForms.OfType(Of ShowTrialPopup)().Last().btnYes.Text = "Access Website", "the offline popup")
        End Sub

        Public Sub Prices_and_days_stay_after_the_referral_program_is_closed()
            StartOnline()
            ClickOn(Helper.Referals_btn)
            ClickOn(Referrals_program.close_btn)
            Helper.Premiumbtn.PerformClick()
            ' The prices loaded for the referral screen are still used by the plans popup after
            ' that screen is closed.
            Check(Application.OpenForms.OfType(Of ShowTrialPopup)().Last().txtMessage.Text.Contains("5€ for 6 months"), "the prices in the plans")
            ClickOn(Helper.Referals_btn)
            Check(Referrals_program.RichTextBox1.Text.Contains("receive 5 extra days") AndAlso Referrals_program.RichTextBox1.Text.Contains("get 15 days"), "the days in the referral program")
        End Sub

        Public Sub Referrals_program_offline_is_logged_not_shown()
            ' With the server stopped, login still shows Helper, and the referral screen reports
            ' its error in the debug text box instead of opening.
            StopServer()
            login.Show()
            WaitFor(Function() Helper.Visible, "Helper's window")
            ClickOn(Helper.Referals_btn)
            Check(Helper.Debugtextbox.Text.Contains("needs the account server"), "the logged error")
        End Sub

        Public Sub Links_open_the_products_pages_in_the_browser()
            StopServer()
            ClickOn(Helper.youtubelink)
            WaitForHostLog("open https://www.youtube.com/@exampleproduct")
            ClickOn(Helper.facebooklink2)
            WaitForHostLog("open https://www.facebook.com/profile.php?id=000000000000000")
            ClickOn(SplashScreen1.Mainpage_btn)
            WaitForHostLog("open https://product.example/")
        End Sub

        Public Sub Plan_button_opens_the_payment_page_and_rechecks_the_account_for_a_while()
            StartOnline()
            Helper.Premiumbtn.PerformClick()
            Dim popup = Application.OpenForms.OfType(Of ShowTrialPopup)().Last()
            ClickOn(popup.btnNo)
            ' The payment page address carries the hardware id in its custom field.
            WaitForHostLog("open https://www.paypal.com/donate/?hosted_button_id=LIFETIME_PLAN_BUTTON_ID&custom=" & Helper._hwid)
            Check(Not popup.Visible AndAlso login.atimer.Enabled, "the popup hidden and the re-check started")
            ' The interval is shortened to one second, so the timer's re-check run finishes within
            ' the wait and it disables itself.
            login.atimer.Interval = 1000
            WaitFor(Function() Not login.atimer.Enabled, "the re-check to end")
        End Sub

        Public Sub Config_is_saved_loaded_by_a_new_window_and_deleted()
            StopServer()
            Helper.Show()
            Helper.MonBox.Checked = True
            ' Adding 8.5 hours to midnight gives 08:30, the time checked after reloading.
            Helper.TurnonPicker1.Value = Date.Today.AddHours(8.5)
            Check(Helper.saveconfigbtn.Visible, "the save button after a new time")
            ClickOn(Helper.saveconfigbtn)
            Check(Not Helper.saveconfigbtn.Visible, "the save button hidden after saving")
            ' Recreating the forms makes the new window read its values from the saved config.
            ResetForms()
            Check(Helper.MonBox.Checked AndAlso Helper.TurnonPicker1.Value.ToString("HH:mm") = "08:30" AndAlso Not Helper.TueBox.Checked, "the saved settings in a new window")
            ClickOn(Helper.delcfgfilebtn)
            ResetForms()
            Check(Not Helper.MonBox.Checked, "defaults after deleting the config")
        End Sub

        Public Sub Referral_code_needs_13_characters()
            StartOnline()
            ' The prepared input answer is 9 characters, while a code must have 13.
            InputAnswer = "SHORTCODE"
            ClickOn(Referrals_program.referralcode_label)
            Check(Dialogs.Any(Function(d) d.Contains("must have 13 digits")), "the error message")
            Check(Helper.lastoperationlbl.Text.Contains("Invalid referral code"), "logged as invalid")
        End Sub

        Public Sub Days_conversion_is_limited_to_the_points_held()
            StartOnline()
            ' This asks the server for another account whose id is 128 'C' characters, then takes
            ' the text after "code=", which is 5 characters, from the matching reply line.
            Dim otherCode = Ask("account", "id=" & New String("C"c, 128)).Split(ChrW(10)).First(Function(l) l.StartsWith("code=")).Substring(5)
            ' Registering that code as a referral and logging in again leaves this account holding
            ' 5 points.
            Helper.Registoreferrals(otherCode)
            RunAsync(Helper.Loginonline())
            Referrals_program.Show()
            Check(Referrals_program.NumericUpDown1.Maximum = 5, "at most the 5 points held")
            ' Asking for 6 days exceeds the 5 points held, so the operation label reports an
            ' error.
            Helper.Registoadicionardias("6")
            Check(Helper.lastoperationlbl.Text.Contains("Error"), "6 days refused")
            Referrals_program.NumericUpDown1.Value = 3
            ClickOn(Referrals_program.Convert_btn)
            RunAsync(Helper.Loginonline())
            ' Converting 3 of the 5 points leaves 2, and the request file records the day count
            ' between pipes.
            Check(Helper.affiliate_points2.Text = "2" AndAlso File.ReadAllText(Path.Combine(Work, "data", "requests.txt")).Contains("|3|"), "3 days requested, 2 points left")
        End Sub

        Public Sub Development_buttons_show_panels_and_keep_the_servers_type()
            StartOnline()
            ' Button1 shows the premium panel and Button3 shows the Free panel, without any change
            ' to the account type.
            Helper.Button1.PerformClick()
            Check(Helper.ClientSize.Width >= Helper.LinksutilitiespremiumGroupBox.Right, "the premium panel")
            Helper.Button3.PerformClick()
            Check(Helper.LinksutilitiesfreeGroupBox.Location = New Point(218, -2), "the Free panel")
            ' The label is changed only locally, and the change button restores the type the
            ' server reports, which is Free.
            Helper.Accountype_label.Text = "PermanentPremium"
            ClickOn(Helper.accountypechange_btn)
            WaitFor(Function() Helper.Accountype_label.Text = "Free", "the server's type")
        End Sub

        Public Sub Close_ends_the_program()
            StopServer()
            Helper.Show()
            ' Closing the main window is expected to close every open form, not only Helper.
            Helper.closebtn.PerformClick()
            WaitFor(Function() Application.OpenForms.Count = 0, "every form closed")
        End Sub
    End Class
End Namespace
