''' <summary>
''' Runs the startup login form. On Load it hides the ID controls, shows itself and awaits
''' LoginAsync, which reads the machine ID from Helper and decides whether Helper's form opens. An
''' ID in the fixed premiumUserIDs set goes straight in as PermanentPremium. Otherwise an offline
''' machine is let in as Free, and an online one awaits Helper.Validacao and is admitted only if
''' Helper.Accountype_label then reads Free, Freemium or PermanentPremium. Atimer_Tick repeats the
''' online login each time atimer ticks and reads the same label. elapsedTimeTimer counts its own
''' ticks, and after ten it stops both timers.
''' </summary>
Public Class login
    Private ReadOnly appData As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
    Private ReadOnly exePath As String = Application.StartupPath
    ''' <summary>
    ''' Number of elapsedTimeTimer ticks since it was last started. The value 0 tells Atimer_Tick to
    ''' start the countdown, and both stop paths reset it to 0 so the next run starts over.
    ''' </summary>
    Private elapsedTimeCounter As Integer = 0
    ''' <summary>
    ''' WithEvents is needed so the Handles clause on ElapsedTimeTimer_Tick can wire up this timer's
    ''' Tick event.
    ''' </summary>
    Private WithEvents elapsedTimeTimer As New Timer()

    ''' <summary>
    ''' Bounds how long atimer keeps polling. Each tick adds one, and the tenth tick stops atimer
    ''' and this timer and resets the counter. This class never sets Interval, so the timer's
    ''' default interval decides how long those ten ticks take.
    ''' </summary>
    Private Sub ElapsedTimeTimer_Tick(sender As Object, e As EventArgs) Handles elapsedTimeTimer.Tick
        elapsedTimeCounter += 1
        If elapsedTimeCounter >= 10 Then
            atimer.Stop()
            elapsedTimeTimer.Stop()
            elapsedTimeCounter = 0
        End If
    End Sub

    ''' <summary>
    ''' Holds the fixed IDs that skip the server check in LoginAsync. It is public, so other code
    ''' can read or add entries. Lookups are exact ordinal string matches against the result of
    ''' Helper.Get_HWID.
    ''' </summary>
    Public premiumUserIDs As HashSet(Of String) = New HashSet(Of String)

    ''' <summary>
    ''' Fills premiumUserIDs with fixed hex entries. LoginAsync calls it on every login attempt.
    ''' HashSet.Add returns False and changes nothing when an entry is already there, so repeated
    ''' calls and repeated literals never grow the set.
    ''' </summary>
    Private Sub PermanentPremiumusers()
        premiumUserIDs.Add("3AB0F5E9AAEF879073CFCC032BA1143BF6EC0E79839388E219292E03559BBCCC26A6215CCD885D4EEA2843A1AABA767A3598DC968183CE57664918946E638019")
        premiumUserIDs.Add("4E7C2AB72C02B91609D36C204B1F5FC627FE66867D613E8743E724B07E523BFF9318AC545A90270942661A70F226E35D2AF2BADD54CAC18280F6DF959C3A13F0")
        premiumUserIDs.Add("AED07D87129FC9ED3D44A5FB2FA42723DC529633ABD96EF59612547308F68013119351AE742DB21721E01C6EDE043E8DB565FC5E201C6E9DB885432999F9737F")
        premiumUserIDs.Add("012707E1663FB65C6086CCFDDD8B3702A0C5B52DE2AF2A1C687473D8221C1B5A1C4ECA312EA68170716528F26CFDCDC8C90927479A836F29CE068F860766D414")
        premiumUserIDs.Add("AB8E97ADE6DE1EFA49C5DF2906A67CEABDC8AA9867252A6103CCEE9596F25DE6065A57A2A6FCC302156E294359E7966341927CD453E161CF474B26AC4D1815E9")
        premiumUserIDs.Add("FCA41DB9AA55395C475EBD0F200CBDBAD69D023CE593816776C0F6D5060F956D8C7BE71DBC9610A05DAF96812EC4108EB436B01B02A661D02F8413CC61D3FC48")
        premiumUserIDs.Add("68480BD11C2B606D73267A0E720F0A978FC47A684D38AADFB1AEABF7B3A5C0931E5EBF61CAF4F84870BBE9DC3316B687EA2EB62E48F9433A92ECEF68E6C9612B")
        premiumUserIDs.Add("A2BC274B91B915AFE8525C9796040B1FA3B650BB3013CA6B1048BA2EC59D367BBCC98F5DCA5FEE0054168F21B17EC9936AB132D26FD591F7AF130DE5A4140D32")
        premiumUserIDs.Add("46C643E35C1621583CE925050A48736C60E876EFAD06D0805840EABBAD28CDC39B661B3B27039F3064BDAE4420270FDA2D969FE07D77B4A0EA106E666E686A92")
        premiumUserIDs.Add("DC94F446ED4C20FD923B3014CF1225CB7FB4687EC1A0713331E3A3BEC7D763D6B775C76C7D5F464AE06B50D54A179165620AE1FF39C4D731AEA79F33BD470365")
        premiumUserIDs.Add("14D1636D49DAE3B45DADF67BBE0929845B730EFAD5998ADAC975C84E258432E73032C7A6921D6858450ABE7F1683BD738F55CE2EB6F95E7BF35685F226848F")
        premiumUserIDs.Add("A2C2CE1763C518E5B755FD9BDAEDF5267135D839898C8EE2E8AF6904277A432BD59562E970F64908221337DA09CFED4B0D1A0B47C04E2D0BD8DB0FCFBA4D6F96")
        premiumUserIDs.Add("978A161ECE5A3FB07F72FEEA8F2191810CCF1C27F980ABE67F3ECF66AF53AC8EDB47C97E8FB459B01129E2BB70AE42CEEE6F37C05E869A3AE0E13157E92D109E")
        premiumUserIDs.Add("2A57D880CCE318DBF7A644C9EBCC587ECF312B44590D93B7D794793943477C7254D122E8B6130A6F6D5972C34B65A60771A42E6917CF2C5A78018A82CD03E914")
        premiumUserIDs.Add("F5968D85F806E392FDA28DC3E77A516064EB916C126928B0D04BF84336441E004DB1B10F493ED041C6476B868EC47E3A55EBF13FEA27B097395FBEE24CE00522")
        premiumUserIDs.Add("A279E9F6F557AFCEC0BB19F2A00F1FA4914792BD3C6A8CF592DDF239023E391CE99C8B353D951B7F2E768FA0EAFB560A287D988BB6624F880890538038F4E34E")
        premiumUserIDs.Add("08F7760850B025C0DCE9C6870AF3AD7033A77A510F724831539F3166B1FB6A970506D2B17AA0D01E7B7E41858826758C23FDD90CDEC181D2926B909DE38F8152")
        premiumUserIDs.Add("9F8D561E2C3220D068AF07CC44D70FEFCBB96EA4EE93017A2C1002FFD5D18167FD8BADEB2BDE084754B067F5E0912F1C97B290748591432C4BC76EF52FC8D1A3")
        premiumUserIDs.Add("AD4B50F5939B25BCEDC485F33CFA43F0A11302696F858203398641E123FE148C24AB1CFE6B93E7CD10AC5FB9F17E28C3CDBF0BBD315CD028916D60C18C007B0B")
        premiumUserIDs.Add("847F25733850E6B12A2CE9966A7D746DCB15AAB3529120193D24A5514C788B42C0D2D026994D6BFE90E661B1B853459A92005882365924F24A89ADEC1850BEEF")
        premiumUserIDs.Add("2ED605F46C1C7839F579B37E38C01BE3888B9E56C897FC89DB3B16B2879CD5C3D9AA6510131251DD2A8B5A8FA496949B48052057AE608953A352026A253DA69D")
        premiumUserIDs.Add("EDAD3B16FF87850A47D8A2C8EEE404F28F35E182FB0E2ED5738B683F726EA7654FAD7882B4B6A6EE6A4EB91B20DD722320EC502728E7F1E666DFD9ECA2B0A46D")
        premiumUserIDs.Add("B3CBA95BAB3C4F888FDBC9B37BFFE235A51EC80316B0C809EAEFED2FB4EF85D080E7CE035C7D089F95A2323D4DD6636AE5592D61C7A43F2A6777EE1077151AAE")
        premiumUserIDs.Add("5F46138ED93604BF5BB594311D655E27CECA59AE66C4DFBA51521C65C105CB1F473574D4F1AA912A580B0852EECCC921B38A37787A8990397618417989EE7EA2")
        premiumUserIDs.Add("9B04385EB89D23364F2BC93D678072A48215FCAA00A5B05309EC770521D4996DFE8FE1D361F0D61C1236B334EF65B10E96A775A8328A7026505A1438138B8A8E")
        premiumUserIDs.Add("035D769BD80301B342A5BC3B9F727F9B7DFFF0AFE2B435B490660A6166DEA87138E9A43367A1A5CDDFC1E4B1D27306D735D31074F372A8866B152431AA07F54C")
        premiumUserIDs.Add("5A3646FDFD9128BA475C447FB693356B5A429B04A2EEF8A25E38D11021F833E1D39FABD33CBD3637DD93514BE5D1EA03C0203307A57F3CBE9EA3D2ED70130EBC")
        premiumUserIDs.Add("6697FF003FF5BCD6A6A317B32B552C227C4F87A83F5D8DD64A2373DDDF8264BCC7D300D58BDA1B267779B7489300545CD764810AFF015A0EB24F1E2257D55822")
        premiumUserIDs.Add("DCF1A734F45788563369838F9D8A82A84DC049E39658B06D29856DD140F881A452CA7904FC5A7F119992FC6E6A5B18D6F08784E5FA52AF9B7C9DFC3BD8A75B85")
        premiumUserIDs.Add("B8E74594AF894629446BB351E970B06D2279059D09210F18FDFBD37F56575E4CE1E5E46A7CBB2AF6B927EF91B919AF6343CAC1FBB7AEFB2DAF2DA7CECCE4CCD3")
        premiumUserIDs.Add("93B89B4B8DF167E25A891ABA147F467D1B9F897C3FB8A1214A754E829BF8165AF99670E89925AEE00C7C78C58D083C17840571571F3DDC794DCCB94956C91615")
        premiumUserIDs.Add("7983F01AF4237D36A85B175731C9D8357943088D96DB2B44FEB4FE92B4B07A4BF7F3508B349BA706B175621DD648822AEC5D6850BE4F543488EA720E322697CC")
        premiumUserIDs.Add("249D61E26647F25A67E125A490C7AF66FAC7134D19326352E5ED65153C055204C62A57D704DBF20C8E1AD65A35D5EF083D0DA08D818F19C9A5AA9FB47486E6A2")
        premiumUserIDs.Add("A3EBA8915D57B7BB2AE3D8C279BBDC4D957BEF5C6E090E9EAEB19017713DD110E7AAD991B90E9BD1560FEA5BBB3478C08373FF9F6E6A76B3FE741DE972F3DD1A")
        premiumUserIDs.Add("43B8342B381E5A5B0841D0421CF3CCAAD93D3AC1A330DDD849D634056552B54313B467AB30BB8B23EBC6B6C3FFFDFF2A478E5EC7CDD2A33FAF977902F7600433")
        premiumUserIDs.Add("968D04F85D0C86BDDC47C42B074108ADDD5F3ED3F768B528609AC4612DBF3220E3F9EE275A4BA8A7923A4C6D32A7A90B55A39BCC9A0CC5F64BE2EB4C682B68BF")
        premiumUserIDs.Add("00E3F430FE73B458D693A910CEA61CB71C0EC2AFE50E53FFEEE4D7A2680C0294E38D9FF2BDCDBDA30947E0ECC44478814F224CCABBBA9BFA80DE69A555F01EFE")
        premiumUserIDs.Add("F4EBEB38DE4144AB9FEAB68FA1446FC67F602E18F49EE43BA1991867AE51A0DF621BAE0FA35D2BCAEE7FB404F8BAE8109B4B189AB68D526A36737433E8A3CF64")
        premiumUserIDs.Add("281D474D9FD6A2B3E4ED7F4FC5E0D79DB382D6145C944B3E08D18CF670D91F47BC0F5CDDB931D92389EBF9E1D41996D52338121715E2D909AA09491D10EB39A7")
        premiumUserIDs.Add("829E9A70D23CCB038344E391AFE99E045AABC6B7A08E55D2A75A544BCF6D3CCE02A7FD17A2BEAD0B4738ADD145DC061077B92658F41DA66EFE1511F205A9FAAC")
        premiumUserIDs.Add("205CF78C7DB59AAE77B658ED1D1DECB629303411B19F2EF13FE569A5D9F264D1BF8719C68232DA005083253B9BE9D929A52A3480EF409B009583F8233F0133B2")
        premiumUserIDs.Add("A751D696990921775C42E754A19B022E113C1C62B51B38A600301F0BB9B88ED213C07096056BECEA15194FD26E65CF40C8793DF6AADF8B28C44107C0A8DDE482")
        premiumUserIDs.Add("2FA9ECDC08FE4D874FC701ACDAE609E164D376769A336FA77A8FEA44663C5481A4428F76EBEAB29D5079F3E5731A33BA98CE796FE407C1C4A68C1916978FF0C7")
        premiumUserIDs.Add("EF8E4942D22BFEC60A38DF15310412AC165B214F055E99B16C096711826634E7A57859CEFE6A65056E70D2DAB55850C7273316F3EA347853DC4D12AE92B9E9DF")
        premiumUserIDs.Add("643CE9AA45B36278ABD4670E255730DBC3D9189E607BD13A12BDFA30F6801EF6B14DA7E8203B3F1AD2CB98A17D7CFA2B3167C6AD523A5E45FE9917665E75AFA3")
        premiumUserIDs.Add("E6B2BC6F6A368D828C2ED344303C275119EE8EAC847A13CC122578708BA7FC9629E2F32A4A7D4CAC1748A0BD6CE89B9A919B48D17A5611570ED11EEEA3D5C973")
        premiumUserIDs.Add("32073053912BD019CF6D76CD95DDB44D37338A5E7AC1D239BE06DB75CA5A64471F7FCBD30611EDB62E04B38E13987F408DB4DE45E4E1A948307022DC71A8384E")
        premiumUserIDs.Add("8367278E6788F3830F4B2DFDF0729DE212A337DF1D7A7CAFBAB1FAE7D1C16847228DC3129E0AB4D55CCC93671214901204284FC2EEDE93C3DDE70D0ABB1A9163")
        premiumUserIDs.Add("928A5A2EC1ECA639023061938903A3A8997307124D1F8B6E9A5DE40621164747A76E5DB7C7721292188F7B23F744BEB77DD1D1F51CE70B6C6BC512378F260B90")
        premiumUserIDs.Add("0E88FC044E021FE304460C3A6AB1B3E4C4B9F209EC67C6C54386EEA457889302510E48BB97C80147D1E1F2EFD45979338F7CCF4EA677CB32FB5F4A7741988F52")
        premiumUserIDs.Add("24A4EEB768A98BF6E4212D3B11043A69621FC5D9778BA0BA9310E4DEB0CC14A795E9103219DB941350B792A939D8C45CFC551974CE8BE654712083086095A177")
        premiumUserIDs.Add("56CA41DAB7CF36D47C3A2153DCF7C1118272326D2A650ACB6C5DF034AD42C3CC9F995E321950FACC2AABCE87B94C357CCD3E4E0C993677E1A4854FA86B8B647B")
        premiumUserIDs.Add("9FAE7A1775A13D20807740EC315415949F2900F28E1199778DC47E5300D06DE63643F60BCC312EF9473006E5DB5F6491632C1F918D91204FAFB6745A5D6610F9")
        premiumUserIDs.Add("9FAE7A1775A13D20807740EC315415949F2900F28E1199778DC47E5300D06DE63643F60BCC312EF9473006E5DB5F6491632C1F918D91204FAFB6745A5D612345")
        premiumUserIDs.Add("B53EE87E648F335EE5097CE80E1C395EBE290466D2C7C972E8CEA3E5897BE7A0CFC827571E3560C9E760AAE8C1DCDC18149EF66AE23F3B7A10ED30F8D0D40C43")
        premiumUserIDs.Add("8B34F54EA641D2E290A287E826774A86EF7AE3ED4DFE4D866FE508A52B820528F1BFCD94561762211DAA04B9DA2C8035E6C0F35FD3640120C7AA1804F5D9657C")
        premiumUserIDs.Add("6EA39C23D00E72146E500A8DABFB62B63C9B9B6016633676E2FE8AB317A085B758C542DDC2098EC418AD612F0333C0A1A23D7045C6E33E748EBADC1104ACD50F")
        premiumUserIDs.Add("DE05E177651AF1C1B8B793E2A11A51DA0180F957E74CAD71271B412EF010567A098EA87BEE01BD0C1F83176228203EBD1E178BBB157C0D230239774E913B20CD")
        premiumUserIDs.Add("09A2C3D52D8C29722A3C3A2B71B3E0AA47E97FC638FD0986A5A02034BAB4F1AE157EBD421F7E9317B1254CBC86412F29DAF7391AB576992C3D62FC4ECCCCE98D")
        premiumUserIDs.Add("8E567FE8ADA1D4811AEEF2DBDCDE62C964A3E6306358BCDE2549FBFDC5F14BE4261CFC6460D6A3585EF2AC9D29495EA7AB250D7B9226F0F040E1060DB8D78099")
        premiumUserIDs.Add("6C121A2897EE617394E88D0D49B90A23B99F137D4B0B8BD7E197ED0426AE18FB2C11B61D333A187516A40636457EE905FA5934B0505009B24EB517C757BF241B")
        premiumUserIDs.Add("02CC1A1D651E4D68BAC6ED2D3196DC60E523A312120D6EBAA960F2CB5DDD5601DCA84B1D2C315D7E63A102AB0B7491924E5BE40466FDD74B849416F9D58B68F0")
        premiumUserIDs.Add("57E4E69D1C4400B25877B69DFC3BD03C1B06E80F7C873B11DD3A2CB4FC3D8B8276630902092E077FB7658233E71FECF00132EF930F573F10739ED0C89C981ABD")
        premiumUserIDs.Add("8E076838A5689C0E8793724D15706650708946A709C0F378B375C6036633FADF394F6C2C4DA4F960453778F2FBEB90CA0E114C445308F866A67F3BF5A13C5421")
        premiumUserIDs.Add("8A541732482FBE78AD10A47725A6D687D138D7FF97AAD413886EEED7B37F5B6F8FD640A21DF5BDAB673B72F1013EFFF4EC09B773D90A3EA0E5F3E1BBF32DF5A0")
        premiumUserIDs.Add("56CA41DAB7CF36D47C3A2153DCF7C1118272326D2A650ACB6C5DF034AD42C3CC9F995E321950FACC2AABCE87B94C357CCD3E4E0C993677E1A4854FA86B8B647B")
        premiumUserIDs.Add("107D467954489359727FE1E112A663D742CA925F440A98072807FEC4EF69B1843E8208E7FDBC64D35D935027973D8D1548866970C75591E0A8D3AF631B885D20")
        premiumUserIDs.Add("FD7E003EC112B9AA133F0DDC51123905096427177AA9089C9F7E6DB2186839EE33DF62E3A71E23E25FE18E1DED7619CAF04F13F30C2F623547F967FC7F131683")
        premiumUserIDs.Add("3B1D7C9755F87D3B927494DA9BC3831C8CA3FEEF6BB2F2D28D2FB904E0BA16D991A9A99C6975B39BE955BCA05BFE33E68D9148CD2EAA15C7B1DE3EBB454DF786")
        premiumUserIDs.Add("7147181AF2F89079521EAA11A156C35F50B37DE041333421DC4E74459A297709ED7D3F39829C6199FDE787760FDA45601652C8B231F3749A6F05B80F254EE685")
        premiumUserIDs.Add("A61635F71198DE6E8688AF09AA66E67AE27297EA39D1E118DC22460D8F8214411B660B8246F5195CE4077F3877A2FC2BC0810814809E1EACAD076A6C497FE521")
        premiumUserIDs.Add("E71169066B6F7F153D986AF909247801048F75E9EFC0F86F14D3DC7358E3C11B9801D38ADB9085E5F8ED76E0EBF21DEA3C162CC9E3331D7495320DE03F18DEB7")
    End Sub
    ''' <summary>
    ''' Hides the form instead of closing it, so the instance and its controls stay usable. It has
    ''' no Handles clause, so it runs only if something attaches it another way.
    ''' </summary>
    Private Sub Closebutton_Click(sender As Object, e As EventArgs)
        Hide()
    End Sub

    ''' <summary>
    ''' Copies the machine ID to the clipboard so the user can paste it into a support request. The
    ''' same ID is also shown in registerkeytxt.
    ''' </summary>
    Private Sub Register_Click(sender As Object, e As EventArgs) Handles register.Click
        Clipboard.SetText(Helper.Get_HWID)
    End Sub


    ''' <summary>
    ''' Close ends this form, unlike the Hide used after a successful login in LoginAsync.
    ''' </summary>
    Private Sub Closebtn_Click(sender As Object, e As EventArgs) Handles closebtn.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Re-runs the online login on each atimer tick. Because this is an Async Sub, the timer does
    ''' not wait for it. If Loginonline takes longer than the 20-second interval set in LoginAsync,
    ''' a new tick can start while the earlier one is still awaiting.
    ''' </summary>
    Public Async Sub Atimer_Tick(sender As Object, e As EventArgs) Handles atimer.Tick

        ' A counter of 0 means the ten-tick countdown is not under way or was just reset, so the
        ' first atimer tick of a run starts it. Later ticks leave it running.
        If elapsedTimeCounter = 0 Then
            elapsedTimeTimer.Start()
        End If

        ' Both account-type checks below read the label only after Loginonline has finished.
        Await Helper.Loginonline()


        ' A PermanentPremium result ends polling. atimer stops, Helper's periodic check, team and
        ' connection timers start, and both premium timers stop.
        If Helper.Accountype_label.Text = "PermanentPremium" Then

            ' Send a thank-you message if the user is a permanent premium member.
            Helper.UpdateInterface("PermanentPremium")
            ' MessageBox.Show blocks this handler until the user dismisses it. The log entry and
            ' the timer changes below therefore wait for the user.
            MessageBox.Show("Thank you for helping this project! You are now a Premium user.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Helper.LogAction("Account upgraded to Permanent Premium.")

            Me.atimer.Stop()
            Helper.Timercheck.Start()
            Helper.TeamsonoffTimer.Start()
            Helper.Timer_connection.Start()
            Helper.Getpremiumtimeron.Stop()
            Helper.Getpremiumtimeroff.Stop()

        End If

        ' This is a separate If rather than ElseIf, so the label is read again after the
        ' PermanentPremium branch has made its Helper calls.
        If Helper.Accountype_label.Text = "Freemium" Then

            Helper.UpdateInterface("Freemium")
            Me.atimer.Stop()

            Helper.Timercheck.Start()
            Helper.Validacao()
            Helper.TeamsonoffTimer.Start()
            Helper.Timer_connection.Start()
            Helper.Getpremiumtimeron.Stop()
            Helper.Getpremiumtimeroff.Stop()


            ' The logged day count comes from NumericUpDown1 on the Referrals_program default form
            ' instance, not from anything Loginonline returns.
            Helper.LogAction("Premium days added successfully: " & Referrals_program.NumericUpDown1.Value & ".")
        End If

        ' Repeats the ten-tick cutoff after the await. For example, if a slow Loginonline finishes
        ' when the counter is already 10, both timers stop and the counter returns to 0.
        If elapsedTimeCounter >= 10 Then
            Me.atimer.Stop()
            elapsedTimeTimer.Stop()
            elapsedTimeCounter = 0
        End If
    End Sub

    ''' <summary>
    ''' Decides the login in three steps: the fixed-list check, then the offline check, then the
    ''' online Validacao check. The first two leave with Exit Try, which skips the rest of the Try
    ''' but still reaches the line after End Try. Only InvalidOperationException is handled here;
    ''' any other exception propagates to ATWlogin_Load.
    ''' </summary>
    Private Async Function LoginAsync() As Task
        Try
            ' The ID is read once and reused for the fixed-list lookup and registerkeytxt. Later
            ' lines call Get_HWID again.
            Dim HWID As String = Helper.Get_HWID()

            ' The loading box stays visible until one of the outcome paths below hides it.
            Loadingbox.Show()

            Console.WriteLine(Date.Now & " " & HWID)

            Loginversion.Text = Helper.Versaolabel.Text
            ' Caps the form at 228 by 119 pixels so the user cannot enlarge it beyond the compact
            ' login layout.
            Me.MaximumSize = New Size(228, 119)
            Helper.Newversionnotify.Location = New Point(729, 190)
            ' 20000 ms gives atimer a 20-second interval for Atimer_Tick. With the ten-tick
            ' cutoff, this sets only timing; it does not start the timer.
            Me.atimer.Interval = 20000

            Label3.Text = "Securing your privacy..."

            ' Hides Helper's tray icon while login is under way.
            Helper.NotifyIcon1.Visible = False


            'fix list account type
            PermanentPremiumusers()

            ' HashSet(Of String) uses case-sensitive ordinal equality, so the ID must match an
            ' entry character for character. The same hex in lowercase would miss and fall through
            ' to the online path.
            If premiumUserIDs.Contains(HWID) Then

                Console.WriteLine(Date.Now & " - Cliente encontra-se na lista fixa")
                Helper.Accountype_label.Text = "PermanentPremium"
                ' A fixed-list machine is admitted whether or not it is online. The connectivity
                ' test here only sets the status label and its colour.
                If Helper.IsConnectedToInternet = False Then
                    Helper.Network_status_label.ForeColor = Color.Red
                    Helper.Network_status_label.Text = "Offline"
                    Console.WriteLine(Date.Now & " - Está a funcionar Offline")
                Else
                    Helper.Network_status_label.ForeColor = Color.Green
                    Helper.Network_status_label.Text = "Online"
                    Console.WriteLine(Date.Now & " - Está a funcionar Online")
                End If
                Console.WriteLine(Helper.Getversionbox.Text)
                ' Copies the local version into Getversionbox because no server version is fetched
                ' on this path.
                Helper.Getversionbox.Text = Helper.Versaolabel.Text
                Helper.Show()
                Helper.Newversionnotify.Hide()
                Helper.Trial_label.Hide()
                ' Close does not end this method. The lines after it still run on the closed form
                ' before Exit Try.
                Me.Close()
                Me.atimer.Stop()
                Me.register.Show()
                Me.Loadingbox.Hide()
                Me.registerkeytxt.Show()
                Exit Try
            End If


            ' With no connection, no server check is made and the user is admitted as Free.
            ' Offline use therefore never reaches the Blacklisted or unknown-type branches.
            If Helper.IsConnectedToInternet = False Then
                Helper.Network_status_label.ForeColor = Color.Red
                Helper.Network_status_label.Text = "Offline"
                Console.WriteLine(Date.Now & " - Está a funcionar Offline")

                Helper.Newversionnotify.Hide()
                Helper.Trial_label.Hide()
                Helper.Accountype_label.Text = "Free"

                Helper.Show()
                Me.Close()
                Exit Try
            End If

            Helper.Network_status_label.ForeColor = Color.Green
            Helper.Network_status_label.Text = "Online"
            Console.WriteLine(Date.Now & " - Está a funcionar Online")





            ' These Label3 assignments run back to back on the UI thread with no await between
            ' them. The label is not repainted until Validacao yields, so only the last text is
            ' likely to be seen.
            Label3.Text = "Customizing the experience..."

            Console.WriteLine(Date.Now & " - Cliente não encontra-se na lista fixa")
            ' Putting the ID in the box now means it is already there if the check below denies
            ' entry or throws.
            registerkeytxt.Text = HWID
            Label3.Text = "Optimizing settings..."

            Label3.Text = "Checking for updates..."


            'VALIDAÇÃO CONTROL
            Await Helper.Validacao()
            ' From here the outcome depends only on the text Helper.Accountype_label holds after
            ' Validacao completes.
            Console.WriteLine(Date.Now & " - " & Helper.Accountype_label.Text)
            Console.WriteLine(Date.Now & " - " & "Irá comparar a versão da tool vs web")
            Console.WriteLine(Date.Now & " - " & "versão do site: " & Helper.Getversionbox.Text)
            Console.WriteLine(Date.Now & " - " & "versão da tool: " & Helper.Versaolabel.Text)
            Console.WriteLine("Helper.Accountype_label: " & Helper.Accountype_label.Text)

            Dim entryDenied As Boolean = False

            Console.WriteLine(vbCrLf & Helper.Accountype_label.Text & vbCrLf)
            Console.WriteLine("Helper.Accountype_label: " & Helper.Accountype_label.Text)



            ' Acts as an allow-list. For example, "Freemium" matches the first case and leaves
            ' entryDenied False, while "Blacklisted" or any other unexpected text sets it True.
            Select Case Helper.Accountype_label.Text

                Case "Free", "Freemium", "PermanentPremium"
                    Console.WriteLine(Date.Now & " - " & "Versão " & Helper.Accountype_label.Text)

                Case "Blacklisted"
                    Console.WriteLine(Date.Now & " - " & "Versão blacklisted" & Helper.Accountype_label.Text)
                    entryDenied = True

                Case Else
                    Console.WriteLine(Date.Now & " - " & "algo esta mal com a base de dados")
                    entryDenied = True

            End Select

            ' A denied user gets the ID both in the text box and on the clipboard, so it can be
            ' sent to support without retyping.
            If entryDenied = True Then
                Label3.Text = "Please contact us:"
                registerkeytxt.Text = Helper.Get_HWID
                Clipboard.SetText(Helper.Get_HWID)
            End If

            ' These steps run for both outcomes, so polling stops and the ID box and copy button
            ' become visible whether this form stays open or is hidden.
            Me.atimer.Stop()
            register.Show()
            Loadingbox.Hide()
            registerkeytxt.Show()
            ' On denial the form stays open behind the message box. Otherwise it is hidden, not
            ' closed, and Helper's form is shown.
            If entryDenied = True Then
                MsgBox("Something went wrong." & vbCrLf & vbCrLf & "Please send us an email with your Alberenteams ID to : " & vbCrLf & "helpdesk@support.example" & vbCrLf & "We will help you out soon as possible!")
            Else
                Label3.Text = "You're all set, enjoy AlbeRen!"
                Hide()
                Helper.Show()
            End If

        Catch ex As InvalidOperationException
            ' Restores the ID controls that the Load handler hid, so the user can still copy the
            ' ID after the error.
            Loadingbox.Hide()
            register.Show()
            registerkeytxt.Show()
            MessageBox.Show("A problem occurred. Please contact support.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Runs after a normal finish, after either Exit Try branch, and after the
        ' InvalidOperationException handler. It does not run when another exception type
        ' propagates to the Load handler.
        registerkeytxt.Text = Helper.Get_HWID
    End Function

    ''' <summary>
    ''' LoginAsync is awaited inside the Try, so any exception it does not catch is logged here
    ''' instead of escaping the Async Sub, and the form is left with the ID box and Copy ID button.
    ''' </summary>
    Private Async Sub ATWlogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Try
            ' The log entry is written before any UI change, so a failure later in login still
            ' follows a recorded start.
            Helper.LogAction("Application startup initiated.")

            Label3.Text = "Initializing Helper..."


            ' The ID box and copy button stay hidden until LoginAsync reaches an online result,
            ' takes the fixed-list path, or an error handler shows them.
            register.Hide()
            registerkeytxt.Hide()
            ' Load runs before the form first appears. Calling Show here makes the window and its
            ' loading box visible while LoginAsync is awaited.
            Me.Show()

            ' Call the LoginAsync function and wait for it to complete.
            Await LoginAsync()

        Catch ex As Exception
            ' Log any errors that occur.
            Helper.LogError("Error on loading app: " & ex.Message, "U8hLm2n6xT7bCfKpM", "")
            ' Mirrors LoginAsync's own error handler, but reads the ID from Helper._hwid instead
            ' of calling Get_HWID.
            Loadingbox.Hide()
            registerkeytxt.Text = Helper._hwid
            register.Show()
            registerkeytxt.Show()
            MessageBox.Show("A problem occurred. Please contact support.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class
