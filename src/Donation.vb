''' <summary>
''' Shows a donation appeal chosen by the current local month when the form loads, and offers
''' buttons that either go to the premium path or close the program. The load handler caps the
''' window size, builds five message templates and copies one into RichTextBox1 with a Select Case
''' on the month number. Both donate handlers run the same shared Helper routine and then hide the
''' form rather than disposing it. The close button ends the whole application, not just this form.
''' </summary>
Public Class Donation
    Private Sub Donation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the upper bound is set, so the user can still shrink the form but can't grow it
        ' past 1131 by 608 pixels.
        Me.MaximumSize = New Size(1131, 608) ' Set the maximum size

        ' Monthly donation message templates
        Dim januaryMessage As String = "Festive Greetings from Alberen Teams!" & vbCrLf & vbCrLf & "As we celebrate this festive season, we want to share some exciting updates and a heartfelt message with our valued users." & vbCrLf & vbCrLf & "A Quick Glance at Our Journey:" & vbCrLf & "Since 2020, Alberen Teams has been your trusted partner in maintaining digital privacy and presence. Our software has evolved, offering seamless presence management and screen engagement to keep you 'Available' online, even when you're away from your desk." & vbCrLf & vbCrLf & "Your Impact Matters:" & vbCrLf & "Did you know? Only 1% of our users have contributed to our journey so far. Your support, whether through donations or feedback, is more than just financial aid; it's a belief in our vision and a step towards a more private and efficient digital experience." & vbCrLf & vbCrLf & "New Features, Enhanced Privacy:" & vbCrLf & "We're excited to announce that this year we've made a lot of significant enhancements to our app always listening to the community. Our latest update includes advanced encryption to safeguard your privacy and ensures no one can detect your use of Alberen Teams on your computer. Additionally, it's now safe to use with the newest version of Teams (New Teams) and includes green planet features like allowing your computer to go to sleep after your job is done without affecting your presence. We've also made numerous compatibility improvements. Now, you can step away from your desk with even more peace of mind." & vbCrLf & vbCrLf & "Embrace the Premium Experience:" & vbCrLf & "This festive season, consider exploring the added advantages of our Premium Version. Your contribution helps us innovate and provide you with an even better experience." & vbCrLf & vbCrLf & "Visit: https://Alberenteams.example/" & vbCrLf & vbCrLf & "We Value Your Feedback:" & vbCrLf & "Your insights are invaluable. Share your thoughts and suggestions with us at helpdesk@alberenteams.example." & vbCrLf & vbCrLf & "Your backing is not just support; it's a partnership in our pursuit of excellence." & vbCrLf & vbCrLf & "With gratitude and festive cheer," & vbCrLf & "Jordan Reed" & vbCrLf & "Founder, Alberen Teams"
        ' Each template is rebuilt by string concatenation on every load; a vbCrLf pair gives a
        ' blank line between paragraphs, and a single vbCrLf gives a plain line break, such as
        ' before the signature lines.
        Dim februaryMessage As String = "Love is in the Air at Alberen Teams!" & vbCrLf & vbCrLf & "This February, let's celebrate connections. Just like how you connect with your loved ones, we're here to help you maintain your digital presence seamlessly. As we continue to enhance our services, we invite you to show some love by supporting our vision with a donation." & vbCrLf & vbCrLf & "Every contribution helps us make Alberen Teams more reliable and user-friendly. Your support ensures that while you're connecting with those who matter most, we're here keeping you 'online' and present." & vbCrLf & vbCrLf & "Visit: https://Alberenteams.example/" & vbCrLf & "Share your thoughts: helpdesk@alberenteams.example" & vbCrLf & vbCrLf & "With heartfelt thanks," & vbCrLf & "Jordan Reed" & vbCrLf & "Founder, Alberen Teams"
        Dim marchAprilMessage As String = "Spring Forward with Alberen Teams!" & vbCrLf & vbCrLf & "April brings new beginnings, and it's a perfect time to rejuvenate your digital presence. As the world blooms around us, we're working tirelessly to bring new features and improvements to our app. Your donations play a crucial role in this growth." & vbCrLf & vbCrLf & "With your support, we can continue to innovate and provide the best digital presence solutions. Together, let's spring into action and make digital presence effortless and secure." & vbCrLf & vbCrLf & "Visit: https://Alberenteams.example/" & vbCrLf & "Share your feedback: helpdesk@alberenteams.example" & vbCrLf & vbCrLf & "With appreciation," & vbCrLf & "Jordan Reed" & vbCrLf & "Founder, Alberen Teams"
        Dim mayAugustMessage As String = "Embrace the Summer Vibes with Alberen Teams!" & vbCrLf & vbCrLf & "As we all enjoy the sunny days and warm nights, it's a great time to reflect on the progress we've made, thanks to your support. This summer, we invite you to continue this journey with us by contributing to our project." & vbCrLf & vbCrLf & "Your donations help us keep the app running smoothly, ensuring you can enjoy your summer without worrying about your digital presence. Let's make this a summer of support, innovation, and seamless online experiences." & vbCrLf & vbCrLf & "Visit: https://Alberenteams.example/" & vbCrLf & "We love your feedback: helpdesk@alberenteams.example" & vbCrLf & vbCrLf & "Warmest regards," & vbCrLf & "Jordan Reed" & vbCrLf & "Founder, Alberen Teams"
        Dim septemberNovemberMessage As String = "Feel the Autumn Spirit with Alberen Teams!" & vbCrLf & vbCrLf & "This October, as the leaves change, so does our dedication to improving your experience. We're grateful for the support you've shown us, and we encourage you to continue contributing to our project." & vbCrLf & vbCrLf & "Your donations not only help us keep the lights on but also enable us to innovate and add new features. Together, let's embrace the season of change and make digital presence more reliable and secure." & vbCrLf & vbCrLf & "Visit: https://Alberenteams.example/" & vbCrLf & "Reach out to us: helpdesk@alberenteams.example" & vbCrLf & vbCrLf & "With gratitude," & vbCrLf & "Jordan Reed" & vbCrLf & "Founder, Alberen Teams"

        ' Determining current month and setting the message accordingly
        Dim currentMonth As Integer = DateTime.Now.Month
        ' No default value is needed because every branch of the Select below, Case Else included,
        ' assigns it before it is used.
        Dim monthlyDonationMessage As String

        ' DateTime.Now.Month reads the local clock and yields 1 to 12. For example, a run on a
        ' date in December yields 12, which matches Case 1, 12 and shows the festive January text.
        Select Case currentMonth
            Case 1, 12
                monthlyDonationMessage = januaryMessage
            Case 2
                monthlyDonationMessage = februaryMessage
            ' Months are grouped into seasons, so a run in April (4) shares the spring text with
            ' March, and a run in July (7) falls to the summer text under Case 5, 6, 7, 8.
            Case 3, 4
                monthlyDonationMessage = marchAprilMessage
            Case 5, 6, 7, 8
                monthlyDonationMessage = mayAugustMessage
            Case 9, 10, 11
                monthlyDonationMessage = septemberNovemberMessage
            Case Else
                monthlyDonationMessage = "Welcome to Alberen Teams!"
        End Select

        ' Setting the monthly message in the RichTextBox1
        RichTextBox1.Text = monthlyDonationMessage
    End Sub
    Private Sub Go_Premium_Click(sender As Object, e As EventArgs) Handles Go_Premium.Click
        ' The Helper routine runs before the form is hidden. Because Hide keeps this instance
        ' alive, showing it again later does not fire Load again, and the month message stays as
        ' it was first set.
        Call Helper.GO_PREMIUM()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Same two steps as Go_Premium_Click. It has no Handles clause, so it runs only if a control's
    ''' event is attached to it with AddHandler or by a direct call.
    ''' </summary>
    Public Sub Donate_parcial_button_Click(sender As Object, e As EventArgs)
        Call Helper.GO_PREMIUM()
        Me.Hide()
    End Sub

    Private Sub Cls_parcial_btn_Click(sender As Object, e As EventArgs) Handles cls_parcial_btn.Click
        ' Application.Exit closes every open form and stops the message loop, so this button ends
        ' the program instead of just dismissing the appeal as the donate buttons do.
        Application.Exit()
    End Sub
End Class
