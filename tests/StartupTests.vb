Namespace Tests

    ''' <summary>The start-up job: login's own code against the account server stand-in.</summary>
    Public Class StartupTests

        Public Sub Offline_start_gives_Free_and_opens_Helper()
            StopServer()
            login.Show()
            WaitFor(Function() Helper.Visible, "Helper's window")
            Check(Helper.Accountype_label.Text = "Free", "Free, got " & Helper.Accountype_label.Text)
            Check(Helper.Network_status_label.Text = "Offline", "Offline")
            Check(Not Helper.Trial_label.Visible AndAlso Not Helper.Newversionnotify.Visible, "no trial or new-version label")
        End Sub

        Public Sub Online_start_gives_Free_from_the_stand_in_and_welcomes_a_new_ID()
            ' StartServer deletes accounts.txt, so AccountText creates the account, gives it a
            ' 13-character code from NewCode and empty e-mail and referrer, and answers new=True.
            StartServer()
            login.Show()
            WaitFor(Function() Helper.Visible, "Helper's window")
            Check(Helper.Accountype_label.Text = "Free", "Free, got " & Helper.Accountype_label.Text)
            Check(Helper.Network_status_label.Text = "Online", "Online")
            Check(Helper.Affiliate_code_textbox.Text.Length = 13, "a 13-character referral code")
            Check(Helper.email_activated_label.Text = "" AndAlso Helper.Referralregister_label.Text = "", "no e-mail and no referrer yet")
            Dim popup = Application.OpenForms.OfType(Of ShowTrialPopup)().FirstOrDefault()
            Check(popup IsNot Nothing AndAlso popup.txtMessage.Text.Contains("15-day free trial"), "the trial popup for a new ID")
            Check(Not login.Visible, "login hidden")
        End Sub

        Public Sub Known_ID_is_not_welcomed_again_and_a_newer_version_shows_the_label()
            StartServer()
            ' Asking once beforehand creates the account, so login's own request gets new=False.
            Ask("account", "id=" & Helper.Get_HWID())
            Dim product = Path.Combine(Work, "data", "product.txt")
            ' AccountText appends every key=value line of product.txt to its answer, so the raised
            ' version reaches login.
            File.WriteAllText(product, File.ReadAllText(product).Replace("version=V1.38", "version=V1.40"))
            login.Show()
            WaitFor(Function() Helper.Visible, "Helper's window")
            Check(Not Application.OpenForms.OfType(Of ShowTrialPopup)().Any(Function(f) f.Visible), "no trial popup")
            Check(Helper.Newversionnotify.Visible AndAlso Helper.GroupBox1.ClientRectangle.Contains(Helper.Newversionnotify.Bounds), "the New Version label in the bar")
        End Sub

        Public Sub Blacklisted_ID_gets_the_contact_prompt_with_the_ID()
            ' The ID goes into blacklist.txt, so AccountText answers type=Blacklisted.
            StartServer(Helper.Get_HWID())
            login.Show()
            WaitFor(Function() Dialogs.Any(Function(d) d.Contains("Please send us an email")), "the contact message")
            Check(Not Helper.Visible, "Helper stays closed")
            Check(login.Label3.Text = "Please contact us:", "the contact prompt")
            Check(login.registerkeytxt.Text = Helper.Get_HWID(), "the ID in the box")
            Check(Clipboard.GetText() = Helper.Get_HWID(), "the ID on the clipboard")
        End Sub

        Public Sub Garbled_answer_gets_the_contact_prompt()
            StopServer()
            Dim garbage As New Net.HttpListener()
            garbage.Prefixes.Add(ServerPrefix)
            garbage.Start()
            Dim serve = Task.Run(Sub()
                                     For i = 1 To 2
                                         Dim c = garbage.GetContext()
                                         Dim body = Text.Encoding.UTF8.GetBytes("<html>maintenance</html>")
                                         c.Response.OutputStream.Write(body, 0, body.Length)
                                         c.Response.Close()
                                     Next
                                 End Sub)
            Try
                login.Show()
                ' The garbled answer is expected to lead to the same contact message as a
                ' blacklisted ID.
                WaitFor(Function() Dialogs.Any(Function(d) d.Contains("Please send us an email")), "the contact message")
                Check(Not Helper.Visible, "Helper stays closed")
            Finally
                garbage.Close()
            End Try
        End Sub

        Public Sub Failed_start_leaves_the_ID_box_and_Copy_ID()
            StartServer()
            Dim product = Path.Combine(Work, "data", "product.txt")
            ' 99999999999 is larger than Integer.MaxValue, 2,147,483,647; the test expects login's
            ' start to fail on this answer and show the ID box.
            File.WriteAllText(product, File.ReadAllText(product).Replace("extradays=5", "extradays=99999999999"))
            login.Show()
            WaitFor(Function() Dialogs.Any(Function(d) d.Contains("A problem occurred")), "the error message")
            Check(login.register.Visible AndAlso login.registerkeytxt.Visible AndAlso Not login.Loadingbox.Visible, "Copy ID and the ID box instead of the loading box")
            Check(login.registerkeytxt.Text = Helper.Get_HWID(), "the ID in the box")
        End Sub

        Public Sub ID_is_128_upper_case_hex_and_stable()
            Dim id As String = Helper.Get_HWID()
            Check(Text.RegularExpressions.Regex.IsMatch(id, "^[0-9A-F]{128}$"), "128 upper-case hex characters, got " & id)
            Check(Helper.Get_HWID() = id AndAlso Helper._hwid = id, "the same ID again, kept in _hwid")
        End Sub

        Public Sub Email_registration_is_kept_by_the_stand_in()
            StartServer()
            ' Update answers "Error: unknown ID" for an ID not in accounts.txt, so login has to
            ' create the account first.
            RunAsync(Helper.Loginonline())
            ' The email action stores the address and answers OK, which Registoremail is expected
            ' to show in lastoperationlbl.
            Helper.Registoremail("user@mail.example")
            Check(Helper.lastoperationlbl.Text.Contains("OK"), "the logged answer, got " & Helper.lastoperationlbl.Text)
            RunAsync(Helper.Loginonline())
            Check(Helper.email_activated_label.Text = "user@mail.example", "the e-mail on the account")
        End Sub

        Public Sub Referral_code_must_be_another_accounts_and_gives_both_the_extra_days()
            StartServer()
            RunAsync(Helper.Loginonline())
            ' Refer refuses a code that belongs to the account itself.
            Helper.Registoreferrals(Helper.Affiliate_code_textbox.Text)
            Check(Helper.lastoperationlbl.Text.Contains("Error"), "own code refused")
            Dim other As String = New String("B"c, 128)
            ' A second 128-character ID; asking for it creates that account, and Substring(5)
            ' drops "code=" from its code line.
            Dim otherCode = Ask("account", "id=" & other).Split(ChrW(10)).First(Function(l) l.StartsWith("code=")).Substring(5)
            Helper.Registoreferrals(otherCode)
            RunAsync(Helper.Loginonline())
            ' Refer adds extradays, 5 in product.txt here, to both accounts' points.
            Check(Helper.Referralregister_label.Text = otherCode AndAlso Helper.affiliate_points2.Text = "5", "the referrer and 5 points")
            Check(Ask("account", "id=" & other).Contains("points=5"), "5 points for the other account")
            ' The account's Referrer is no longer empty, so Refer refuses a second code.
            Helper.Registoreferrals(otherCode)
            Check(Helper.lastoperationlbl.Text.Contains("Error"), "a second referral refused")
        End Sub
    End Class
End Namespace
