''' <summary>
''' Shows a referral and donation panel. On load it builds the welcome text from the public price
''' and day fields, copies the user's code and point balance from Helper, and hides controls that no
''' longer apply. The point label and NumericUpDown1 stay linked through static locals in the
''' ValueChanged handler, and Convert_btn sends the chosen count to Helper, arms login.atimer for 15
''' seconds and closes the form. The social handlers pick one of several texts by the last digit of
''' the current minute, either showing it in Examples or putting it into a share URL. Other buttons
''' open payment or guide pages, collect an email or submit a referral code, and the how-it-works
''' button switches the form between two fixed widths.
''' </summary>
Public Class Referrals_program
    ''' <summary>
    ''' These fields are declared without a type, so they are Object. Callers must set them before
    ''' the form loads, because the welcome text reads them only once, in Load. Any that are still
    ''' Nothing join the string as empty text.
    ''' </summary>
    Public price1, price2, price3, extradays, totalnewuser

    Private Sub Affiliate_program_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim welcometext As String

        ' The text is built once at load time. The one-month tier is fixed in the string, while
        ' the 6-month, 1-year and lifetime prices come from price1, price2 and price3, and both
        ' day counts come from extradays and totalnewuser.
        welcometext = "Now you can enjoy the Premium features Of our App without making a donation" & vbCrLf & _
"Simply refer our App to others And earn extra days!" & vbCrLf & _
vbCrLf & _
"When you refer our App to someone New using your referral code, both you and the New user will receive " & extradays & " extra days of Premium access. Additionally, each New user will get " & totalnewuser & " days of Premium access as a welcome bonus." & _
vbCrLf & _
vbCrLf & _
"Sharing your email with us will also grant you " & extradays & " extra Premium days." & _
vbCrLf & _
vbCrLf & _
"To share our App, use the social network icons provided below. They include pre-made text And your referral code for easy sharing. If you prefer, you can also support our project by making a donation" & _
vbCrLf & _
vbCrLf & _
"1€ for a month of Premium - perfect if you're looking to try us out!" & vbCrLf & price1 & "€ for 6 months of Premium - great for getting to know our features." & vbCrLf & price2 & "€ for 1 year of Premium - a great deal for dedicated users." & vbCrLf & price3 & "€ for lifetime Premium - no more worries about renewals!" & vbCrLf & _
vbCrLf & _
"Please note that the process For awarding Premium points Is Not automated And may take anywhere from 1 To 8 hours. After making a donation, you will be directed To a registration page. If you need any assistance, feel free to reach out to us via email at helpdesk@status-keeper.example."


        RichTextBox1.Text = welcometext
        ' A non-empty label in Helper marks that the step is already done. The email button or the
        ' referral-code entry is hidden so it cannot be used a second time.
        If Helper.email_activated_label.Text <> "" Then shareemail_btn.Hide()
        If Helper.Referralregister_label.Text <> "" Then referralcode_label.Hide()

        ' Starting at the narrow 266-pixel width is the state that Howitworks_btn_Click tests for.
        ' Changing this size without changing that handler would break the toggle.
        Me.MaximumSize = New Drawing.Size(266, 562)

        Affiliate_code_textbox.Text = Helper.Affiliate_code_textbox.Text
        affiliate_points2.Text = Helper.affiliate_points2.Text

        ' The label text is implicitly converted to a number here. It must hold a numeric value,
        ' and it caps how many points the user can pick to convert.
        NumericUpDown1.Maximum = Helper.affiliate_points2.Text

        ' With a zero balance there is nothing to convert, so the converter controls are hidden.
        ' Only the exact text "0" triggers this.
        If affiliate_points2.Text = "0" Then
            Convert_btn.Hide()
            Numberofdayslabel.Hide()
            NumericUpDown1.Hide()
        End If

        Affiliate_textbox.Text = "Contacts:  helpdesk@status-keeper.example"
    End Sub

    Private Sub Close_btn_Click(sender As Object, e As EventArgs) Handles close_btn.Click
        Me.Close()
    End Sub
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        ' Static locals keep their values across calls for this form instance. oldValue is read
        ' from Helper only on the first change, and NUD1_old_value starts at 0, matching the
        ' control's usual starting value.
        Static oldValue As Integer = CInt(Helper.affiliate_points2.Text)
        Static NUD1_old_value As Integer

        ' Each ValueChanged event moves the shown balance by one, whatever the step size. For
        ' example, with a balance of 10, going from 0 to 1 shows 9, and going back to 0 shows 10
        ' again.
        If NumericUpDown1.Value > NUD1_old_value Then
            oldValue -= 1
            affiliate_points2.Text = oldValue.ToString()


        ElseIf NumericUpDown1.Value < NUD1_old_value Then
            oldValue += 1
            affiliate_points2.Text = oldValue.ToString()

        Else
            ' This branch runs when the event fires but the value equals the last seen one, and it
            ' blanks the balance label.
            affiliate_points2.Text = ""
        End If

        ' Remembering the current value is what lets the next event tell up from down.
        NUD1_old_value = NumericUpDown1.Value

    End Sub


    Private Sub Convert_btn_Click(sender As Object, e As EventArgs) Handles Convert_btn.Click

        ' A zero selection does nothing, so no confirmation, log entry or timer start happens.
        If NumericUpDown1.Value <> 0 Then
            If MessageBox.Show("Do you want to add " & NumericUpDown1.Value & " Premium days ? " & vbCrLf & vbCrLf & "You will need to wait 15 sec to assume the Premium days.", "Adding Extra Days", MessageBoxButtons.YesNo) = DialogResult.Yes Then


                Helper.LogAction("Premium day conversion requested: " & NumericUpDown1.Value & ".")
                ' The day count is passed to Helper as a string, so the conversion is recorded
                ' before the control is reset.
                Helper.Registoadicionardias(CStr(NumericUpDown1.Value))
                NumericUpDown1.Value = 0
                ' 15000 ms matches the 15-second wait promised in the confirmation message.
                login.atimer.Interval = 15000
                login.atimer.Start()
                Me.Close()

                ' Execution continues after Me.Close within this handler, so Loginonline still
                ' runs after the form has been asked to close.
                Helper.Loginonline()
            End If

        End If

    End Sub

    Public Sub Facebooklink_Click(sender As Object, e As EventArgs) Handles facebooklink.Click
        ' The page opens first. The user then copies the ready-made text that appears in Examples,
        ' which includes their code.
        Helper.OpenLink("https://www.facebook.com/profile.php?id=100000000000001")
        ' "mm" always gives two digits (00–59), so character 1 is the last minute digit, 0–9.
        ' Every digit has a case below, so one of the texts is always set. For example, at 14:37
        ' the digit is "7".
        Dim secondDigit As String = DateTime.Now.ToString("mm").Substring(1, 1)

        Select Case secondDigit
            Case "1"
                Examples.Text = "With #valrinex, your #MicrosoftTeams will always be in Available mode! " & vbCrLf & "Download at Https://status-keeper.example FREE version and enter my code:" & Affiliate_code_textbox.Text & "  for a trial of 15 Premium days!"
            Case "2"
                Examples.Text = "Get #MicrosoftTeams always Available with #valrinex!" & vbCrLf & "Download at Https://status-keeper.example FREE version and enter my code:" & Affiliate_code_textbox.Text & "  for a trial of 15 Premium days!"
            Case "3", "4"
                Examples.Text = "#Valrinex is a new way to make #MicrosoftTeams always Available!" & vbCrLf & "Download at Https://status-keeper.example FREE version and enter my code:" & Affiliate_code_textbox.Text & "  for a trial of 15 Premium days!"
            Case "5"
                Examples.Text = "With #Valrinex you can work from anywhere without worrying if #microsoftteams is on Available!" & vbCrLf & "Download at Https://status-keeper.example FREE version and enter my code:" & Affiliate_code_textbox.Text & "  for a trial of 15 Premium days!"
            Case "6"
                Examples.Text = "What if I don't open #microsoftteams during working hours? " & vbCrLf & " You don't need to think about that anymore! #valrinex will Open and Close the program #microsoftteams for you! " & vbCrLf & "Download at Https://status-keeper.example FREE version and enter my code:" & Affiliate_code_textbox.Text & "  for a trial of 15 Premium days!"
            Case "7"
                Examples.Text = "How to increase productivity in your life? " & vbCrLf & "Get #Valrinex! It will open and close #microsoftteams for you, so you can be more productive outside of your computer!" & vbCrLf & "Get #Valrinex! It will open and close #microsoftteams for you, so you can be more productive outside of your computer!" & vbCrLf & "Download at Https://status-keeper.example FREE version and enter my code:" & Affiliate_code_textbox.Text & "  for a trial of 15 Premium days!"

            Case "8", "0"
                Examples.Text = "#Valrinex is a FREE and powerful automation to make #MicrosoftTeams always Available! " & vbCrLf & "It opens and closes #microsofteams #skype4b, and #zoom whenever you want." & vbCrLf & "Download at Https://status-keeper.example FREE version and enter my code:" & Affiliate_code_textbox.Text & "  for a trial of 15 Premium days!"
            Case "9"

                Examples.Text = "With #Valrinex you don't need to get up early to open your #micrososftteams! " & vbCrLf & "Plus, it checks if you are in a meeting before closing time! #micrososftteams" & vbCrLf & "Download at Https://status-keeper.example FREE version and enter my code:" & Affiliate_code_textbox.Text & "  for a trial of 15 Premium days!"
        End Select
    End Sub

    Private Sub Twitterlink_Click(sender As Object, e As EventArgs) Handles Twitterlink.Click
        ' The same minute-digit selection is used here, but the texts go straight into the share
        ' URL and are not shown in Examples.
        Dim secondDigit As String = DateTime.Now.ToString("mm").Substring(1, 1)

        Select Case secondDigit
            Case "1"
                ' The pre-encoded message goes in the text parameter, while the site address and
                ' the code, concatenated as is, go in the url parameter.
                Helper.OpenLink("https://twitter.com/intent/tweet?text=With%20%23valrinex%2C%20your%20%23MicrosoftTeams%20will%20always%20be%20in%20Available%20mode%21%0DDownload%20at%20&url=https%3A%2F%2Fstatus-keeper.example%20FREE%20version%20and%20enter%20my%20code%20" & Affiliate_code_textbox.Text & "%20to%20get%2015%20Premium%20days")
            Case "2"
                Helper.OpenLink("https://twitter.com/intent/tweet?text=Get%20%23MicrosoftTeams%20always%20Available%20with%20%23valrinex%21%0DDownload%20at%20&url=https%3A%2F%2Fstatus-keeper.example%20FREE%20version%20and%20enter%20my%20code%20" & Affiliate_code_textbox.Text & "%20to%20get%2015%20Premium%20days")
            Case "3"
                Helper.OpenLink("https://twitter.com/intent/tweet?text=%23Valrinex%20is%20a%20new%20way%20to%20make%20%23MicrosoftTeams%20always%20Available%21%0DDownload%20at%20&url=https%3A%2F%2Fstatus-keeper.example%20FREE%20version%20and%20enter%20my%20code%20" & Affiliate_code_textbox.Text & "%20to%20get%2015%20Premium%20days")
            Case "4"
                Helper.OpenLink("https://twitter.com/intent/tweet?text=With%20%23Valrinex%20you%20can%20work%20from%20anywhere%20without%20worrying%20if%20%23microsoftteams%20is%20in%20Available%21%0DDownload%20at%20&url=https%3A%2F%2Fstatus-keeper.example%20FREE%20version%20and%20enter%20my%20code%20" & Affiliate_code_textbox.Text & "%20to%20get%205%20Premium%20days")
            Case "5"
                Helper.OpenLink("https://twitter.com/intent/tweet?text=What%20if%20I%20don%27t%20open%20%23microsoftteams%20during%20working%20hours%3F%20You%20don%27t%20need%20to%20think%20about%20that%20anymore%21%20%23valrinex%20will%20Open%20and%20Close%20the%20program%20%23microsoftteams%20for%20u%21%0DDownload%20at%20&url=https%3A%2F%2Fstatus-keeper.example%20FREE%20version%20and%20enter%20my%20code%20" & Affiliate_code_textbox.Text & "%20to%20get%2015%20Premium%20days")
            Case "6"
                Helper.OpenLink("https://twitter.com/intent/tweet?text=How%20to%20increase%20productivity%20in%20your%20life%3F%20Get%20%23Valrinex%21%20It%20will%20open%20and%20close%20%23microsoftteams%20for%20you%2C%20so%20you%20can%20be%20more%20productive%20outside%20of%20your%20computer%21%0DDownload%20at%20&url=https%3A%2F%2Fstatus-keeper.example%20FREE%20version%20and%20enter%20my%20code%20" & Affiliate_code_textbox.Text & "%20to%20get%2015%20Premium%20days")
            Case "7", "9"
                Helper.OpenLink("https://twitter.com/intent/tweet?text=%23Valrinex%20is%20a%20FREE%20and%20powerful%20automation%20to%20make%20%23MicrosoftTeams%20Always%20Available%21%20It%20opens%20and%20closes%20%23microsofteams%0DDownload%20at%20&url=https%3A%2F%2Fstatus-keeper.example%20FREE%20version%20and%20enter%20my%20code%20" & Affiliate_code_textbox.Text & "%20to%20get%2015%20Premium%20days%21")
            Case "8", "0"
                Helper.OpenLink("https://twitter.com/intent/tweet?text=With%20%23Valrinex%20you%20don%27t%20need%20to%20get%20up%20early%20to%20open%20your%20%23micrososftteams%21%20Plus%2C%20it%20checks%20if%20you%20are%20in%20a%20meeting%20before%20closing%20time%21%20%23micrososftteams%0DDownload%20at%20&url=https%3A%2F%2Fstatus-keeper.example%20FREE%20version%20and%20enter%20my%20code%20" & Affiliate_code_textbox.Text & "%20to%20get%2015%20Premium%20days")
        End Select

    End Sub

    Private Sub Instagramlink_Click(sender As Object, e As EventArgs) Handles instagramlink.Click

        ' This works like Facebooklink_Click: the link opens and Examples receives the same texts
        ' for the same digits.
        Helper.OpenLink("https://www.instagram.com/example_account/")

        ' Minute digits 0–9 are all covered below, so Examples is always replaced.
        Dim secondDigit As String = DateTime.Now.ToString("mm").Substring(1, 1)

        Select Case secondDigit
            Case "1"
                Examples.Text = "With #valrinex, your #MicrosoftTeams will always be in Available mode! " & vbCrLf & "Download at Https://status-keeper.example FREE version and enter my code:" & Affiliate_code_textbox.Text & "  for a trial of 15 Premium days!"
            Case "2"
                Examples.Text = "Get #MicrosoftTeams always Available with #valrinex!" & vbCrLf & "Download at Https://status-keeper.example FREE version and enter my code:" & Affiliate_code_textbox.Text & "  for a trial of 15 Premium days!"
            Case "3", "4"
                Examples.Text = "#Valrinex is a new way to make #MicrosoftTeams always Available!" & vbCrLf & "Download at Https://status-keeper.example FREE version and enter my code:" & Affiliate_code_textbox.Text & "  for a trial of 15 Premium days!"

            Case "5"
                Examples.Text = "With #Valrinex you can work from anywhere without worrying if #microsoftteams is on Available!" & vbCrLf & "Download at Https://status-keeper.example FREE version and enter my code:" & Affiliate_code_textbox.Text & "  for a trial of 15 Premium days!"

            Case "6"
                Examples.Text = "What if I don't open #microsoftteams during working hours? " & vbCrLf & " You don't need to think about that anymore! #valrinex will Open and Close the program #microsoftteams for you! " & vbCrLf & "Download at Https://status-keeper.example FREE version and enter my code:" & Affiliate_code_textbox.Text & "  for a trial of 15 Premium days!"

            Case "7"
                Examples.Text = "How to increase productivity in your life? " & vbCrLf & "Get #Valrinex! It will open and close #microsoftteams for you, so you can be more productive outside of your computer!" & vbCrLf & "Get #Valrinex! It will open and close #microsoftteams for you, so you can be more productive outside of your computer!" & vbCrLf & "Download at Https://status-keeper.example FREE version and enter my code:" & Affiliate_code_textbox.Text & "  for a trial of 15 Premium days!"

            Case "8", "0"
                Examples.Text = "#Valrinex is a FREE and powerful automation to make #MicrosoftTeams always Available! " & vbCrLf & "It opens and closes #microsofteams #skype4b, and #zoom whenever you want." & vbCrLf & "Download at Https://status-keeper.example FREE version and enter my code:" & Affiliate_code_textbox.Text & "  for a trial of 15 Premium days!"
            Case "9"

                Examples.Text = "With #Valrinex you don't need to get up early to open your #micrososftteams! " & vbCrLf & "Plus, it checks if you are in a meeting before closing time! #micrososftteams" & vbCrLf & "Download at Https://status-keeper.example FREE version and enter my code:" & Affiliate_code_textbox.Text & "  for a trial of 15 Premium days!"

        End Select

    End Sub

    Private Sub Howitworks_btn_Click(sender As Object, e As EventArgs) Handles howitworks_btn.Click

        ' The current MaximumSize acts as the toggle state: the narrow size means collapsed, and
        ' anything else is treated as expanded.
        If MaximumSize = New Drawing.Size(266, 562) Then


            ' MaximumSize is raised before Size is set. Otherwise the new width would be clamped
            ' to the old 266-pixel limit.
            MaximumSize = New Drawing.Size(684, 562)
            Me.Size = New Drawing.Size(684, 562)

        Else

            ' Lowering MaximumSize first also forces the form back inside the narrow bounds.
            MaximumSize = New Drawing.Size(266, 562)
            Me.Size = New Drawing.Size(266, 562)

        End If


    End Sub

    Private Sub buypremiumpoints_Click(sender As Object, e As EventArgs) Handles buypremiumpoints.Click
        Dim paymentLink As String = "https://www.paypal.com/donate/?hosted_button_id=YOUR_MONTHLY_BUTTON_ID"
        ' The machine identifier goes in the custom parameter so the payment can be matched to
        ' this installation. Escaping keeps it a single query value even if it contains reserved
        ' characters.
        Helper.OpenLink(paymentLink & "&custom=" & Uri.EscapeDataString(Helper._hwid))
    End Sub
    Private Sub buylifetimepremium_Click(sender As Object, e As EventArgs) Handles buylifetimepremium.Click
        Dim paymentLink As String = "https://www.paypal.com/donate/?hosted_button_id=YOUR_LIFETIME_BUTTON_ID"
        ' This uses the same identifier tagging as buypremiumpoints_Click, but with the lifetime
        ' payment button.
        Helper.OpenLink(paymentLink & "&custom=" & Uri.EscapeDataString(Helper._hwid))
    End Sub

    Private Sub shareemail_btn_Click(sender As Object, e As EventArgs) Handles shareemail_btn.Click
        ' The popup is created only to run its email collection. The button is then hidden so the
        ' email is not offered again in this session.
        Dim popup As New ShowTrialPopup("False")
        popup.GetEmail()

        shareemail_btn.Hide()
    End Sub

    Private Sub referralcode_label_Click(sender As Object, e As EventArgs) Handles referralcode_label.Click

        ' InputBox returns an empty string on Cancel. Its length of 0 then falls into the
        ' invalid-code branch.
        Dim code As String = InputBox("By entering a referral code, both you and your referral will receive an additional 5 days of Premium that can be used at any time." & vbCrLf & "Referral Code must have 13 Digits.", "Enter Referral code:")


        ' Only the length is checked. Any 13 characters pass, and the code is upper-cased before
        ' it is registered.
        If Len(code) = 13 Then

            Helper.Registoreferrals(UCase(code))
            Helper.LogAction("Referral code submitted.")

        Else
            MessageBox.Show("Invalid referral code. Referral code must have 13 digits.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Helper.LogAction("Invalid referral code submitted.")
            ' Leaving early skips the re-login and keeps the form open, so the user can try again.
            Exit Sub

        End If

        ' This runs only after a code of valid length was registered, so the new referral days can
        ' be picked up by the login. The form is then closed.
        Helper.Loginonline()
        Me.Close()
        referralcode_label.Hide()
    End Sub

    Private Sub Checkourguidebtn_Click(sender As Object, e As EventArgs) Handles Checkourguidebtn.Click
        Helper.OpenLink("https://status-keeper.example/blog/How-to-use-referral-program.html")
    End Sub

    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub


End Class
