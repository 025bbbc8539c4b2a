''' <summary>
''' Splash form that, on load, fills its labels from values already shown on Helper: referral text,
''' the application version, and a contact block ending in the registration key text. It then
''' compares the hardware ID returned by Helper.Get_HWID with three fixed values and, on a match,
''' enlarges Helper to 1659 by 629. Clicking the version label closes the form, and the other click
''' handlers open fixed web addresses through Helper.OpenLink.
''' </summary>
Public NotInheritable Class SplashScreen1
    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When Helper shows "Offline", the referral box is hidden. When online, any account type
        ' other than PermanentPremium gets the referral code and extra days. A PermanentPremium
        ' account keeps the box's existing text.
        If Helper.Network_status_label.Text = "Offline" Then
            Affiliate_textbox.Hide()
        Else
            If Helper.Accountype_label.Text <> "PermanentPremium" Then
                Affiliate_textbox.Text = "Referral Code : " & Helper.affiliate_code.Text & vbCrLf & "Extra Days left: " & Helper.affiliate_points.Text
            End If
        End If

        ' Caps this form at 500 by 468. The Version label's design-time text then serves as the
        ' format pattern, so it needs {0} and {1} placeholders; for example, "Version {0}.{1}"
        ' becomes "Version 2.3" for version 2.3.
        Me.MaximumSize = New Size(500, 468)
        'defined what to see in the splashscreen witch are this code...
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        Natidcontacts.Text = "Contacts: helpdesk@product.example" _
                        + vbCrLf + vbCrLf + "Valrinex ID: " + vbCrLf + Helper.registerkeytxt.Text

        Dim hwidresult As String
        hwidresult = Helper.Get_HWID()


        ' All three matching IDs apply the same size. An unmatched ID leaves Helper's size as it
        ' was.
        If hwidresult = "C2CB74D1D076F6211C060CF1F62F4A041191F134ADE6B761456DABAAC90DE823D410D32CA65048AB2836021E22BB7C77DE18E96CF02FD335FEE384FB85129436" Then
            Helper.MaximumSize = New Size(1659, 629)
            Helper.Size = New Size(1659, 629)
        ElseIf hwidresult = "E71169066B6F7F153D986AF909247801048F75E9EFC0F86F14D3DC7358E3C11B9801D38ADB9085E5F8ED76E0EBF21DEA3C162CC9E3331D7495320DE03F18DEB7" Then
            Helper.MaximumSize = New Size(1659, 629)
            Helper.Size = New Size(1659, 629)
        ElseIf hwidresult = "FD7E003EC112B9AA133F0DDC51123905096427177AA9089C9F7E6DB2186839EE33DF62E3A71E23E25FE18E1DED7619CAF04F13F30C2F623547F967FC7F131683" Then
            Helper.MaximumSize = New Size(1659, 629)
            Helper.Size = New Size(1659, 629)
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' The version label's click handler is the only code shown here that closes the splash.
    ''' </summary>
    Private Sub Version_Click(sender As Object, e As EventArgs) Handles Version.Click
        Me.Close()
    End Sub

    Private Sub Facebooklink_Click(sender As Object, e As EventArgs) Handles facebooklink.Click
        ' Helper.OpenLink opens the address in the default browser.
        Helper.OpenLink("https://www.facebook.com/profile.php?id=000000000000000")
    End Sub

    Private Sub Twitterlink_Click(sender As Object, e As EventArgs) Handles Twitterlink.Click
        Helper.OpenLink("https://twitter.com/exampleproduct")
    End Sub

    Private Sub Instagramlink_Click(sender As Object, e As EventArgs) Handles instagramlink.Click
        Helper.OpenLink("https://www.instagram.com/exampleproduct/")
    End Sub

    Private Sub Mainpage_btn_Click(sender As Object, e As EventArgs) Handles Mainpage_btn.Click
        Helper.OpenLink("https://product.example/")
    End Sub

    Private Sub Donation_btn_Click(sender As Object, e As EventArgs) Handles Donation_btn.Click
        Dim valrinexDonation As String = "https://www.paypal.com/donate/?hosted_button_id=YOUR_BUTTON_ID"
        ' Uri.EscapeDataString keeps the custom value inside a single query parameter. "Thankyou"
        ' has no reserved characters, so it passes through unchanged.
        Helper.OpenLink(valrinexDonation & "&custom=" & Uri.EscapeDataString("Thankyou"))
    End Sub
End Class
