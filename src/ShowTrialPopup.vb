' Shows one of three prompts chosen by the constructor argument: "True" lists plan prices with two
' payment buttons, "False" welcomes a trial user and offers extra days for an email, and "offline"
' points to the offline website and shows the machine ID. Load builds the message and relabels the
' two buttons, and the click handlers branch on each button's current text rather than on
' popupKind, so the labels set in Load decide what a click does. Payment clicks open a page tagged
' with the hardware ID and start the timer on login, while the other branches report back through
' DialogResult.
Imports System.Text.RegularExpressions

Public Class ShowTrialPopup
    ''' <summary>
    ''' Read only by the "False" message in Load, so it must be set before the form is first shown.
    ''' </summary>
    Public Property additional_days As Integer
    Public Property ExtraDays As Integer
    ''' <summary>
    ''' Like additional_days, read once in Load; changing it afterwards does not update the text
    ''' shown.
    ''' </summary>
    Public Property DaysTrial As Integer
    Public price1, price2, price3
    Public totalnewuser
    Dim popupKind As String

    Public Sub btnYes_Click(sender As Object, e As EventArgs) Handles btnYes.Click
        If btnYes.Text = "Limited Time Plan" Then
            Dim paymentLink As String = "https://www.paypal.com/donate/?hosted_button_id=LIMITED_PLAN_BUTTON_ID"

            ' Add the HWID value to the custom tag of the payment link
            Dim customTag As String = "custom=" & Uri.EscapeDataString(Helper._hwid)

            ' Open the payment page with the updated custom tag
            Helper.OpenLink(paymentLink & "&" & customTag)

            ' Starts login.atimer at 30000 ms, which is 30 seconds, after the payment page opens.
            login.atimer.Interval = 30000 ' Set the interval for the check timer
            login.atimer.Start() ' Start the check timer
            Me.Hide()
        ElseIf btnYes.Text = "Yes" Then
            ' Runs the email prompt before returning Yes, so the caller sees Yes whether or not an
            ' email was registered.
            GetEmail()
            DialogResult = DialogResult.Yes
            Me.Hide()
        ElseIf btnYes.Text = "Access Website" Then
            Helper.OpenLink("https://premium-app.example/Offline/")
            ' There is no Hide here; if the form was shown with ShowDialog, assigning DialogResult
            ' alone ends the dialog.
            DialogResult = DialogResult.Yes
        End If
    End Sub

    Public Sub btnNo_Click(sender As Object, e As EventArgs) Handles btnNo.Click
        If btnNo.Text = "Lifetime Plan" Then
            Dim paymentLink As String = "https://www.paypal.com/donate/?hosted_button_id=LIFETIME_PLAN_BUTTON_ID"

            ' Add the HWID value to the custom tag of the payment link
            Dim customTag As String = "custom=" & Uri.EscapeDataString(Helper._hwid)

            ' Open the payment page with the updated custom tag
            Helper.OpenLink(paymentLink & "&" & customTag)

            ' Same timer start as the limited plan branch: both payment buttons hand follow-up to
            ' login.atimer.
            login.atimer.Interval = 30000 ' Set the interval for the check timer
            login.atimer.Start() ' Start the check timer
            Me.Hide()
        ElseIf btnNo.Text = "Not Now!" Then
            DialogResult = DialogResult.No
            Me.Hide()
        ElseIf btnNo.Text = "Copy ID" Then
            ' Reads the ID through Helper.Get_HWID, while the offline message displays
            ' Helper._hwid.
            Clipboard.SetText(Helper.Get_HWID)
            DialogResult = DialogResult.No
        End If
    End Sub


    ''' <summary>
    ''' Keeps the kind string for Load to match exactly against "True", "False" or "offline"; any
    ''' other value leaves the message Nothing, so the text box shows no message.
    ''' </summary>
    Public Sub New(ByVal popupKind As String)
        InitializeComponent()
        Me.popupKind = popupKind
    End Sub
    Public Sub GetEmail()
        Dim result As DialogResult = MessageBox.Show("By adding your email account, we will offer you 5 extra days of Premium that you can use anytime." & vbNewLine & "However, you need to confirm your email to claim the extra days. Do you want to enter your email now?", "Extra 5 Days", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' Only Yes continues. Cancelling the InputBox returns an empty string, which falls into
        ' the warning branch, and the method then returns without asking again.
        If result = DialogResult.Yes Then
            ' User clicked "Yes", show an input box for the email
            Dim email As String = InputBox("Please enter your email:", "Enter Email")

            ' Validate the email input
            If Not String.IsNullOrEmpty(email) AndAlso IsValidEmail(email) Then
                ' Email is valid, register it
                Helper.Registoremail(email)
            Else
                ' Email is empty or not in a valid format
                MessageBox.Show("Invalid email format. Please try again.", "Invalid Email", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub

    Private Function IsValidEmail(email As String) As Boolean
        Dim pattern As String = "^[a-zA-Z0-9.!#$%&'*+\/=?^_`{|}~-]+@[a-zA-Z0-9](?:[a-zA-Z0-9-]{0,61}[a-zA-Z0-9])?(?:\.[a-zA-Z0-9](?:[a-zA-Z0-9-]{0,61}[a-zA-Z0-9])?)*$"
        Dim regex As New Regex(pattern)
        Return regex.IsMatch(email)
    End Function


    Private Sub ShowTrialPopup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtMessage.BackColor = Color.Black
        Dim message As String
        ' Only "True" and "offline" relabel the buttons; for "False" the labels keep their
        ' existing text, which then picks the click branches.
        If popupKind = "True" Then
            ' Set message and button text for the plan buttons
            message = "We're so glad you're considering supporting the Neverawayteams project!" & vbNewLine & vbNewLine &
                             "Choose a plan:" & vbNewLine & vbNewLine &
                             "1€ for a month of Premium - perfect if you're looking to try us out!" & vbNewLine &
                             Referrals_program.price1 & "€ for 6 months of Premium - great for getting to know our features." & vbNewLine &
            Referrals_program.price2 & "€ for 1 year of Premium - a great deal for dedicated users." & vbNewLine &
            Referrals_program.price3 & "€ for lifetime Premium - no more worries about renewals!" & vbNewLine & vbNewLine &
                             "Need help? Email us at helpdesk@premium-app.example."
            btnYes.Text = "Limited Time Plan"
            btnNo.Text = "Lifetime Plan"
        ElseIf popupKind = "False" Then
            message = "Welcome to Neverawayteams!" & vbNewLine & vbNewLine &
                      "As a new user, you're eligible for a " & DaysTrial & "-day free trial of our Premium features." &
                      " With this trial, you can explore all the features that Neverawayteams has to offer without any limitations." & vbNewLine & vbNewLine &
                      "After the trial ends, you can continue using the app in Free mode with limited features or choose to upgrade to our Premium plan for full access." & vbNewLine & vbNewLine &
                      "By sharing your email with us, we can offer you an additional " & additional_days & " days of Premium access as a token of our appreciation. We'll use your email to send occasional updates and promise not to spam you." &
                      " Would you like to provide your email and enjoy the extra days?"
        ElseIf popupKind = "offline" Then
            txtMessage.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold) ' A smaller bold font for the longer message

            ' Includes Helper._hwid in the text so the user can read the ID that Copy ID places on
            ' the clipboard.
            message = "We're so glad you're considering supporting the Neverawayteams project!" & vbNewLine & vbNewLine &
                      "Neverawayteams has detected that your company's firewall is blocking some of our features." & vbNewLine &
                      "To use Neverawayteams Premium offline, please visit our dedicated offline website:" & vbNewLine & vbNewLine &
                      "https://premium-app.example/Offline/" & "  or click on button bellow to open automatically. " & vbNewLine & vbNewLine &
                      "Neverawayteams ID: (Don't forget to copy the ID)" & vbNewLine & Helper._hwid & vbNewLine & vbNewLine &
                      "We apologize for the inconvenience, but we are actively working on creating a new app version that will support offline use. Your patience will be rewarded."
            btnYes.Text = "Access Website"
            btnNo.Text = "Copy ID"
        End If
        txtMessage.Text = message
        ' Set the MaximumSize to the same value as the Size
        Me.MaximumSize = New Size(603, 284)
        ' Together with MaximumSize, this fixes the starting size and stops the form from growing
        ' beyond 603 by 284.
        Size = New Size(603, 284)
    End Sub

    Private Sub lbl_MouseEnter(sender As Object, e As EventArgs) Handles btnYes.MouseEnter, btnNo.MouseEnter, Close_btn.MouseEnter
        ' The buttons and the close control are all Labels; a sender of any other type would make
        ' this cast throw.
        Dim lbl As Label = DirectCast(sender, Label)
        lbl.ForeColor = Color.Red
    End Sub

    Private Sub lbl_MouseLeave(sender As Object, e As EventArgs) Handles btnYes.MouseLeave, btnNo.MouseLeave, Close_btn.MouseLeave
        Dim lbl As Label = DirectCast(sender, Label)
        ' Restores DarkKhaki when the pointer leaves, undoing the red hover colour.
        lbl.ForeColor = Color.DarkKhaki
    End Sub
    Private Sub Close_btn_Click(sender As Object, e As EventArgs) Handles Close_btn.Click

        ' Hides without setting DialogResult, unlike the Yes and No branches.
        Me.Hide()

    End Sub
End Class
