Imports System.ComponentModel

Partial Public Class Helper
    Inherits Form

#Region "Form Designer"

    <DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(Helper))
        Premiumclients = New TextBox()
        Versaolabel = New Label()
        gethwid = New TextBox()
        Timercheck = New Timer(components)
        Timer_connection = New Timer(components)
        email_activated_label = New Label()
        Label17 = New Label()
        Refreshmeteobtn = New Label()
        Label20 = New Label()
        Humidity = New Label()
        Label28 = New Label()
        Label27 = New Label()
        LINKS = New Label()
        ToolStripStatusLabel1 = New Label()
        Button1 = New Button()
        Button6 = New Button()
        TextBox3 = New TextBox()
        Disablebox = New CheckBox()
        OnTop = New CheckBox()
        Newversionnotify = New Label()
        Trial_label = New Label()
        Referals_btn = New Label()
        GroupBox1 = New GroupBox()
        DebugBox = New CheckBox()
        closebtn = New Button()
        minimizebtn = New Button()
        Premiumbtn = New Button()
        btnPin = New Label()
        Linkbtn = New Button()
        CloseToolStripMenuItem = New ToolStripMenuItem()
        ContextMenuStrip1 = New ContextMenuStrip(components)
        NotifyIcon1 = New NotifyIcon(components)
        Blocktimergroupbox = New GroupBox()
        Label3 = New Label()
        Timeleft = New Label()
        UnpauseCD = New Label()
        PauseCD = New Label()
        Label2 = New Label()
        MinutesNumericUpDown1 = New NumericUpDown()
        StopCD = New Label()
        StartCD = New Label()
        Label1 = New Label()
        lblCountdown = New Label()
        HoursNumericUpDown1 = New NumericUpDown()
        TurnON = New CheckBox()
        TurnOFF = New CheckBox()
        TurnonPicker1 = New DateTimePicker()
        TurnoffPicker1 = New DateTimePicker()
        Label4 = New Label()
        Label5 = New Label()
        Label6 = New Label()
        Label7 = New Label()
        Label8 = New Label()
        Label9 = New Label()
        Label10 = New Label()
        MonBox = New CheckBox()
        TueBox = New CheckBox()
        WedBox = New CheckBox()
        ThuBox = New CheckBox()
        SatBox = New CheckBox()
        SunBox = New CheckBox()
        FriBox = New CheckBox()
        Programtousebox = New GroupBox()
        inmeetingzoom = New Label()
        inmeetingnewteams = New Label()
        inmeetingteams = New Label()
        FlowLayoutPanel5 = New FlowLayoutPanel()
        UseteamsBox = New CheckBox()
        UsenewteamsBox = New CheckBox()
        UseZoomBox = New CheckBox()
        inmeetingskype = New Label()
        UseSkypeBox = New CheckBox()
        saveconfigbtn = New Label()
        ProgressBar1 = New ProgressBar()
        Infbtn = New Label()
        scheduleGroupBox = New GroupBox()
        tmrCountDown = New Timer(components)
        Button3 = New Button()
        TeamsonoffTimer = New Timer(components)
        Getpremiumtimeroff = New Timer(components)
        Getpremiumtimeron = New Timer(components)
        RichTextBox1 = New RichTextBox()
        GroupBox5 = New GroupBox()
        Button2 = New Button()
        Label22 = New Label()
        Label21 = New Label()
        Lastupdate = New Label()
        GroupBoxweather = New GroupBox()
        tbCity = New Label()
        Weatherdescription = New Label()
        lbNowDegree = New Label()
        GroupBoxIP = New GroupBox()
        RefreshIPbtn = New Label()
        ramusage = New Label()
        Label19 = New Label()
        tbPublicIP = New Label()
        Cpusage = New Label()
        Label18 = New Label()
        Infobox = New GroupBox()
        infbtn2 = New Label()
        Groupboxnews = New GroupBox()
        clickhereformore = New Label()
        latenews = New Label()
        Label30 = New Label()
        LinksutilitiespremiumGroupBox = New GroupBox()
        clear_log_btn = New Label()
        versaolabelletter = New Label()
        FlowLayoutPanel3 = New FlowLayoutPanel()
        Msteams_button = New Button()
        New_Teams_button = New Button()
        MSskipe_button = New Button()
        Zoom_button = New Button()
        Label34 = New Label()
        Donation_btn = New Label()
        Loglbll = New Label()
        Debugtextbox = New RichTextBox()
        delcfgfilebtn = New Label()
        youtubelink = New Button()
        Helpbtn = New Button()
        Generalsettingsflow = New FlowLayoutPanel()
        Label11 = New Label()
        Startup = New CheckBox()
        Startminimizedbox = New CheckBox()
        Usefulinfobox = New CheckBox()
        Disabletooltipsbox = New CheckBox()
        Label35 = New Label()
        RandomizeTurnONOFFbox = New CheckBox()
        Forceturnoffcheckbox = New CheckBox()
        Disablenetworkcheckbox = New CheckBox()
        suspendcomputerturnoffbox = New CheckBox()
        KeepmonitoraliveafterTurnONbox = New CheckBox()
        blogbtn = New Button()
        CompatibilityModeCheckbox = New CheckBox()
        chkEnableWakeUp = New CheckBox()
        FlowLayoutPanel4 = New FlowLayoutPanel()
        instagramlink2 = New Button()
        Twitterlink2 = New Button()
        facebooklink2 = New Button()
        Label23 = New Label()
        awakecomputerbeforeturnonbox = New CheckBox()
        saveconfig2btn = New Label()
        Accountype_label = New Label()
        Getversionbox = New TextBox()
        accountypechange_btn = New Label()
        ToolTip1 = New ToolTip(components)
        Versaoupdaterlabel = New Label()
        Label14 = New Label()
        Label12 = New Label()
        LinksutilitiesfreeGroupBox = New GroupBox()
        Version2 = New Label()
        Label40 = New Label()
        Label15 = New Label()
        registerkey1txt = New RichTextBox()
        Premium_version_sample_pic2_btn = New PictureBox()
        TextBox1 = New TextBox()
        FlowLayoutPanel2 = New FlowLayoutPanel()
        instagramlink = New Button()
        Twitterlink = New Button()
        facebooklink = New Button()
        Helpbtn2 = New Label()
        Get_Premium_btn = New Label()
        Get_Premium_btn2 = New Button()
        Label24 = New Label()
        registerkeytxt = New Label()
        timecheckchanger = New Label()
        trialonlydays = New Label()
        Label29 = New Label()
        Label25 = New Label()
        affiliate_code = New Label()
        affiliate_points = New Label()
        Label26 = New Label()
        Label31 = New Label()
        Affiliate_code_textbox = New TextBox()
        Label32 = New Label()
        affiliate_points2 = New Label()
        GroupBox2 = New GroupBox()
        Button4 = New Button()
        Label33 = New Label()
        OS_label = New Label()
        Mainwebsite_label = New Label()
        resultadoweb_label = New Label()
        Label36 = New Label()
        Button5 = New Button()
        tbLocalIP = New Label()
        Accountype_sub_label = New Label()
        Anotherlabel = New Label()
        Country_label = New Label()
        Label37 = New Label()
        City_label = New Label()
        link_label = New Label()
        Country1 = New Label()
        lbCountry = New Label()
        Refreshnewsbtn = New Label()
        Timernews = New Timer(components)
        Timerinformation = New Timer(components)
        Referralregister_label = New Label()
        CPUTIMER = New Timer(components)
        Checkupdatesbtn = New Label()
        Label16 = New Label()
        tmrCountDown2 = New Timer(components)
        tmrCountDown3 = New Timer(components)
        Debuger = New Timer(components)
        Network_status_label = New Label()
        Statusgroupbox = New GroupBox()
        btnRight = New Label()
        btnLeft = New Label()
        appstatus = New Label()
        Label39 = New Label()
        timelefttolabel = New Label()
        timelefttolabel2 = New Label()
        lastoperationlbl = New TextBox()
        RecalculationTimer = New Timer(components)
        PCstatusgroupbox = New GroupBox()
        diskusage2 = New Label()
        Diskusage = New Label()
        BatteryLevel = New Label()
        ramusage2 = New Label()
        Label43 = New Label()
        Cpusage2 = New Label()
        Label46 = New Label()
        btnRight3 = New Label()
        btnLeft3 = New Label()
        tbPublicIP2 = New Label()
        Weathergroupbox = New GroupBox()
        tbCity2 = New Label()
        lbNowDegree2 = New Label()
        btnRight2 = New Label()
        btnLeft2 = New Label()
        Weatherdescription2 = New Label()
        Newsgroupbox = New GroupBox()
        clickhereformore2 = New Label()
        btnRight4 = New Label()
        btnLeft4 = New Label()
        latenews2 = New Label()
        countdownTimerbeginend = New Timer(components)
        Powerinfogroupbox = New GroupBox()
        BatteryStatus = New Label()
        PowerLineStatus = New Label()
        Label42 = New Label()
        Label44 = New Label()
        Temperatureinfogroupbox = New GroupBox()
        FanSpeed = New Label()
        CPUTemperature = New Label()
        MainboardTemperature = New Label()
        GPUTemperature = New Label()
        Label45 = New Label()
        Label47 = New Label()
        CheckBox1 = New CheckBox()
        Premium_version_sample_pic_btn = New PictureBox()
        TextBox2 = New TextBox()
        ChecksystemWakeup = New Timer(components)
        GroupBox1.SuspendLayout()
        ContextMenuStrip1.SuspendLayout()
        Blocktimergroupbox.SuspendLayout()
        DirectCast(MinutesNumericUpDown1, ISupportInitialize).BeginInit()
        DirectCast(HoursNumericUpDown1, ISupportInitialize).BeginInit()
        Programtousebox.SuspendLayout()
        FlowLayoutPanel5.SuspendLayout()
        scheduleGroupBox.SuspendLayout()
        GroupBox5.SuspendLayout()
        GroupBoxweather.SuspendLayout()
        GroupBoxIP.SuspendLayout()
        Infobox.SuspendLayout()
        Groupboxnews.SuspendLayout()
        LinksutilitiespremiumGroupBox.SuspendLayout()
        FlowLayoutPanel3.SuspendLayout()
        Generalsettingsflow.SuspendLayout()
        FlowLayoutPanel4.SuspendLayout()
        LinksutilitiesfreeGroupBox.SuspendLayout()
        DirectCast(Premium_version_sample_pic2_btn, ISupportInitialize).BeginInit()
        FlowLayoutPanel2.SuspendLayout()
        GroupBox2.SuspendLayout()
        Statusgroupbox.SuspendLayout()
        PCstatusgroupbox.SuspendLayout()
        Weathergroupbox.SuspendLayout()
        Newsgroupbox.SuspendLayout()
        Powerinfogroupbox.SuspendLayout()
        Temperatureinfogroupbox.SuspendLayout()
        DirectCast(Premium_version_sample_pic_btn, ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' Premiumclients
        ' 
        Premiumclients.Location = New Point(1746, 34)
        Premiumclients.Multiline = True
        Premiumclients.Name = "Premiumclients"
        Premiumclients.Size = New Size(100, 20)
        Premiumclients.TabIndex = 43
        ' 
        ' Versaolabel
        ' 
        Versaolabel.AutoSize = True
        Versaolabel.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Versaolabel.ForeColor = Color.DarkKhaki
        Versaolabel.Location = New Point(448, 16)
        Versaolabel.Name = "Versaolabel"
        Versaolabel.Size = New Size(40, 13)
        Versaolabel.TabIndex = 12
        Versaolabel.Text = "V1.38"
        ' 
        ' gethwid
        ' 
        gethwid.Location = New Point(1746, 60)
        gethwid.Multiline = True
        gethwid.Name = "gethwid"
        gethwid.Size = New Size(101, 23)
        gethwid.TabIndex = 38
        ' 
        ' email_activated_label
        ' 
        email_activated_label.AutoSize = True
        email_activated_label.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        email_activated_label.ForeColor = Color.Red
        email_activated_label.Location = New Point(1182, 163)
        email_activated_label.Name = "email_activated_label"
        email_activated_label.Size = New Size(93, 13)
        email_activated_label.TabIndex = 82
        email_activated_label.Text = "email activated"
        ' 
        ' Label17
        ' 
        Label17.AutoSize = True
        Label17.BackColor = Color.Black
        Label17.Font = New Font("Microsoft Sans Serif", 7.5F)
        Label17.ForeColor = Color.Red
        Label17.Location = New Point(1357, 375)
        Label17.Name = "Label17"
        Label17.Size = New Size(49, 13)
        Label17.TabIndex = 11
        Label17.Text = "Humidity:"
        ' 
        ' Refreshmeteobtn
        ' 
        Refreshmeteobtn.AutoSize = True
        Refreshmeteobtn.BackColor = Color.Transparent
        Refreshmeteobtn.Font = New Font("Microsoft Sans Serif", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Refreshmeteobtn.ForeColor = Color.DarkKhaki
        Refreshmeteobtn.Location = New Point(1998, 251)
        Refreshmeteobtn.Name = "Refreshmeteobtn"
        Refreshmeteobtn.Size = New Size(34, 31)
        Refreshmeteobtn.TabIndex = 32
        Refreshmeteobtn.Text = "⟳"
        ' 
        ' Label20
        ' 
        Label20.AutoSize = True
        Label20.Font = New Font("Microsoft Sans Serif", 7.5F)
        Label20.ForeColor = Color.DarkKhaki
        Label20.Location = New Point(1798, 236)
        Label20.Name = "Label20"
        Label20.Size = New Size(27, 13)
        Label20.TabIndex = 33
        Label20.Text = "City:"
        ' 
        ' Humidity
        ' 
        Humidity.AutoSize = True
        Humidity.BackColor = Color.Black
        Humidity.Font = New Font("Microsoft Sans Serif", 7.5F)
        Humidity.ForeColor = Color.Red
        Humidity.Location = New Point(1431, 375)
        Humidity.Name = "Humidity"
        Humidity.Size = New Size(46, 13)
        Humidity.TabIndex = 16
        Humidity.Text = "Humidity"
        ' 
        ' Label28
        ' 
        Label28.AutoSize = True
        Label28.Font = New Font("Microsoft Sans Serif", 7.5F)
        Label28.ForeColor = Color.DarkKhaki
        Label28.Location = New Point(1798, 254)
        Label28.Name = "Label28"
        Label28.Size = New Size(68, 13)
        Label28.TabIndex = 1
        Label28.Text = "Temperature:"
        ' 
        ' Label27
        ' 
        Label27.AutoSize = True
        Label27.Font = New Font("Microsoft Sans Serif", 7.5F)
        Label27.ForeColor = Color.DarkKhaki
        Label27.Location = New Point(1798, 272)
        Label27.Name = "Label27"
        Label27.Size = New Size(69, 13)
        Label27.TabIndex = 10
        Label27.Text = "Weather des:"
        ' 
        ' LINKS
        ' 
        LINKS.AutoSize = True
        LINKS.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold)
        LINKS.ForeColor = Color.DarkKhaki
        LINKS.Location = New Point(1864, 312)
        LINKS.Name = "LINKS"
        LINKS.Size = New Size(41, 13)
        LINKS.TabIndex = 7
        LINKS.Text = "Links:"
        ' 
        ' ToolStripStatusLabel1
        ' 
        ToolStripStatusLabel1.AutoSize = True
        ToolStripStatusLabel1.Location = New Point(5, 78)
        ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        ToolStripStatusLabel1.Size = New Size(49, 13)
        ToolStripStatusLabel1.TabIndex = 10
        ToolStripStatusLabel1.Text = "ToolStrip"
        ' 
        ' Button1
        ' 
        Button1.BackColor = SystemColors.ActiveCaptionText
        Button1.ForeColor = Color.DarkKhaki
        Button1.Location = New Point(1293, 269)
        Button1.Name = "Button1"
        Button1.Size = New Size(21, 22)
        Button1.TabIndex = 38
        Button1.Text = "P"
        Button1.UseVisualStyleBackColor = False
        ' 
        ' Button6
        ' 
        Button6.BackColor = SystemColors.ActiveCaptionText
        Button6.ForeColor = Color.DarkKhaki
        Button6.Location = New Point(848, 120)
        Button6.Name = "Button6"
        Button6.Size = New Size(21, 22)
        Button6.TabIndex = 81
        Button6.Text = "P"
        Button6.UseVisualStyleBackColor = False
        ' 
        ' TextBox3
        ' 
        TextBox3.Location = New Point(1015, 240)
        TextBox3.Multiline = True
        TextBox3.Name = "TextBox3"
        TextBox3.Size = New Size(162, 96)
        TextBox3.TabIndex = 81
        ' 
        ' Disablebox
        ' 
        Disablebox.AutoSize = True
        Disablebox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Disablebox.Location = New Point(6, 15)
        Disablebox.Name = "Disablebox"
        Disablebox.Size = New Size(61, 17)
        Disablebox.TabIndex = 2
        Disablebox.Text = "Disable"
        Disablebox.UseVisualStyleBackColor = True
        ' 
        ' OnTop
        ' 
        OnTop.AutoSize = True
        OnTop.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        OnTop.Location = New Point(1685, 816)
        OnTop.Name = "OnTop"
        OnTop.Size = New Size(62, 17)
        OnTop.TabIndex = 1
        OnTop.Text = "On Top"
        OnTop.UseVisualStyleBackColor = True
        ' 
        ' Newversionnotify
        ' 
        Newversionnotify.BackColor = Color.Transparent
        Newversionnotify.Font = New Font("Microsoft Sans Serif", 6.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Newversionnotify.ForeColor = Color.Red
        Newversionnotify.Location = New Point(64, 35)
        Newversionnotify.Name = "Newversionnotify"
        Newversionnotify.Size = New Size(80, 13)
        Newversionnotify.TabIndex = 11
        Newversionnotify.Text = "New Version"
        ' 
        ' Trial_label
        ' 
        Trial_label.AutoSize = True
        Trial_label.BackColor = Color.Transparent
        Trial_label.Font = New Font("Microsoft Sans Serif", 6.75F, FontStyle.Bold)
        Trial_label.ForeColor = Color.DarkKhaki
        Trial_label.Location = New Point(65, 48)
        Trial_label.Name = "Trial_label"
        Trial_label.Size = New Size(54, 12)
        Trial_label.TabIndex = 64
        Trial_label.Text = "Trial days"
        ' 
        ' Referals_btn
        ' 
        Referals_btn.AutoSize = True
        Referals_btn.BackColor = Color.Transparent
        Referals_btn.Font = New Font("Microsoft Sans Serif", 8.25F)
        Referals_btn.Location = New Point(50, 36)
        Referals_btn.Name = "Referals_btn"
        Referals_btn.Size = New Size(85, 13)
        Referals_btn.TabIndex = 6
        Referals_btn.Text = "Referral program"
        ' 
        ' GroupBox1
        ' 
        GroupBox1.BackColor = SystemColors.ActiveCaptionText
        GroupBox1.Controls.Add(DebugBox)
        GroupBox1.Controls.Add(closebtn)
        GroupBox1.Controls.Add(minimizebtn)
        GroupBox1.Controls.Add(Premiumbtn)
        GroupBox1.Controls.Add(Trial_label)
        GroupBox1.Controls.Add(btnPin)
        GroupBox1.Controls.Add(Disablebox)
        GroupBox1.Controls.Add(Newversionnotify)
        GroupBox1.Controls.Add(Linkbtn)
        GroupBox1.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GroupBox1.ForeColor = Color.DarkKhaki
        GroupBox1.Location = New Point(2, -2)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(200, 67)
        GroupBox1.TabIndex = 2
        GroupBox1.TabStop = False
        GroupBox1.Text = "Helper"
        ' 
        ' DebugBox
        ' 
        DebugBox.AutoSize = True
        DebugBox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DebugBox.Location = New Point(6, 47)
        DebugBox.Name = "DebugBox"
        DebugBox.Size = New Size(58, 17)
        DebugBox.TabIndex = 90
        DebugBox.Text = "Debug"
        DebugBox.UseVisualStyleBackColor = True
        ' 
        ' closebtn
        ' 
        closebtn.BackColor = SystemColors.ActiveCaptionText
        closebtn.BackgroundImage = My.Resources.close
        closebtn.BackgroundImageLayout = ImageLayout.Zoom
        closebtn.FlatAppearance.BorderSize = 0
        closebtn.FlatStyle = FlatStyle.Popup
        closebtn.Location = New Point(177, 10)
        closebtn.Name = "closebtn"
        closebtn.Size = New Size(16, 17)
        closebtn.TabIndex = 89
        closebtn.UseVisualStyleBackColor = False
        ' 
        ' minimizebtn
        ' 
        minimizebtn.BackColor = SystemColors.ActiveCaptionText
        minimizebtn.BackgroundImage = My.Resources.Resources.delete
        minimizebtn.BackgroundImageLayout = ImageLayout.Zoom
        minimizebtn.FlatAppearance.BorderSize = 0
        minimizebtn.FlatStyle = FlatStyle.Popup
        minimizebtn.Location = New Point(152, 10)
        minimizebtn.Name = "minimizebtn"
        minimizebtn.Size = New Size(22, 16)
        minimizebtn.TabIndex = 88
        minimizebtn.UseVisualStyleBackColor = False
        ' 
        ' Premiumbtn
        ' 
        Premiumbtn.BackColor = SystemColors.ActiveCaptionText
        Premiumbtn.BackgroundImage = My.Resources.Resources.favorite
        Premiumbtn.BackgroundImageLayout = ImageLayout.Zoom
        Premiumbtn.FlatAppearance.BorderSize = 0
        Premiumbtn.FlatStyle = FlatStyle.Popup
        Premiumbtn.Location = New Point(129, 9)
        Premiumbtn.Name = "Premiumbtn"
        Premiumbtn.Size = New Size(22, 16)
        Premiumbtn.TabIndex = 87
        Premiumbtn.UseVisualStyleBackColor = False
        ' 
        ' btnPin
        ' 
        btnPin.AutoSize = True
        btnPin.FlatStyle = FlatStyle.Popup
        btnPin.Font = New Font("Microsoft Sans Serif", 12F, FontStyle.Bold)
        btnPin.Location = New Point(107, 7)
        btnPin.Name = "btnPin"
        btnPin.Size = New Size(26, 20)
        btnPin.TabIndex = 65
        btnPin.Text = "📌"
        ' 
        ' Linkbtn
        ' 
        Linkbtn.BackColor = SystemColors.ActiveCaptionText
        Linkbtn.BackgroundImage = CType(resources.GetObject("Linkbtn.BackgroundImage"), Image)
        Linkbtn.BackgroundImageLayout = ImageLayout.Zoom
        Linkbtn.FlatAppearance.BorderSize = 0
        Linkbtn.FlatStyle = FlatStyle.Popup
        Linkbtn.Location = New Point(166, 39)
        Linkbtn.Name = "Linkbtn"
        Linkbtn.Size = New Size(33, 21)
        Linkbtn.TabIndex = 86
        Linkbtn.UseVisualStyleBackColor = False
        ' 
        ' CloseToolStripMenuItem
        ' 
        CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        CloseToolStripMenuItem.Size = New Size(103, 22)
        CloseToolStripMenuItem.Text = "Close"
        ' 
        ' ContextMenuStrip1
        ' 
        ContextMenuStrip1.BackgroundImageLayout = ImageLayout.Center
        ContextMenuStrip1.ImageScalingSize = New Size(48, 48)
        ContextMenuStrip1.Items.AddRange(New ToolStripItem() {CloseToolStripMenuItem})
        ContextMenuStrip1.Name = "ContextMenuStrip1"
        ContextMenuStrip1.Size = New Size(104, 26)
        ' 
        ' NotifyIcon1
        ' 
        NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), Icon)
        NotifyIcon1.Text = "Helper"
        ' 
        ' Blocktimergroupbox
        ' 
        Blocktimergroupbox.BackColor = SystemColors.ActiveCaptionText
        Blocktimergroupbox.Controls.Add(Label3)
        Blocktimergroupbox.Controls.Add(Timeleft)
        Blocktimergroupbox.Controls.Add(UnpauseCD)
        Blocktimergroupbox.Controls.Add(PauseCD)
        Blocktimergroupbox.Controls.Add(Label2)
        Blocktimergroupbox.Controls.Add(MinutesNumericUpDown1)
        Blocktimergroupbox.Controls.Add(StopCD)
        Blocktimergroupbox.Controls.Add(StartCD)
        Blocktimergroupbox.Controls.Add(Label1)
        Blocktimergroupbox.Controls.Add(lblCountdown)
        Blocktimergroupbox.Controls.Add(HoursNumericUpDown1)
        Blocktimergroupbox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Blocktimergroupbox.ForeColor = Color.DarkKhaki
        Blocktimergroupbox.Location = New Point(2, 66)
        Blocktimergroupbox.Name = "Blocktimergroupbox"
        Blocktimergroupbox.Size = New Size(200, 86)
        Blocktimergroupbox.TabIndex = 11
        Blocktimergroupbox.TabStop = False
        Blocktimergroupbox.Text = "Stop Blocking Timer"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Font = New Font("Microsoft Sans Serif", 7F, FontStyle.Bold)
        Label3.Location = New Point(102, 17)
        Label3.Name = "Label3"
        Label3.Size = New Size(27, 13)
        Label3.TabIndex = 9
        Label3.Text = "Min"
        ' 
        ' Timeleft
        ' 
        Timeleft.AutoSize = True
        Timeleft.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Timeleft.Location = New Point(6, 67)
        Timeleft.Name = "Timeleft"
        Timeleft.Size = New Size(64, 13)
        Timeleft.TabIndex = 10
        Timeleft.Text = "Time Left:"
        ' 
        ' UnpauseCD
        ' 
        UnpauseCD.AutoSize = True
        UnpauseCD.Location = New Point(138, 30)
        UnpauseCD.Name = "UnpauseCD"
        UnpauseCD.Size = New Size(57, 13)
        UnpauseCD.TabIndex = 11
        UnpauseCD.Text = "Unpause"
        ' 
        ' PauseCD
        ' 
        PauseCD.AutoSize = True
        PauseCD.Location = New Point(138, 30)
        PauseCD.Name = "PauseCD"
        PauseCD.Size = New Size(42, 13)
        PauseCD.TabIndex = 5
        PauseCD.Text = "Pause"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Font = New Font("Microsoft Sans Serif", 7F, FontStyle.Bold)
        Label2.Location = New Point(66, 17)
        Label2.Name = "Label2"
        Label2.Size = New Size(33, 13)
        Label2.TabIndex = 8
        Label2.Text = "Hour"
        ' 
        ' MinutesNumericUpDown1
        ' 
        MinutesNumericUpDown1.Location = New Point(105, 30)
        MinutesNumericUpDown1.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        MinutesNumericUpDown1.Name = "MinutesNumericUpDown1"
        MinutesNumericUpDown1.Size = New Size(34, 20)
        MinutesNumericUpDown1.TabIndex = 9
        ' 
        ' StopCD
        ' 
        StopCD.AutoSize = True
        StopCD.Location = New Point(139, 43)
        StopCD.Name = "StopCD"
        StopCD.Size = New Size(33, 13)
        StopCD.TabIndex = 12
        StopCD.Text = "Stop"
        ' 
        ' StartCD
        ' 
        StartCD.AutoSize = True
        StartCD.Location = New Point(138, 16)
        StartCD.Name = "StartCD"
        StartCD.Size = New Size(34, 13)
        StartCD.TabIndex = 10
        StartCD.Text = "Start"
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Label1.Location = New Point(6, 30)
        Label1.Name = "Label1"
        Label1.Size = New Size(57, 13)
        Label1.TabIndex = 1
        Label1.Text = "Set Time"
        ' 
        ' lblCountdown
        ' 
        lblCountdown.AutoSize = True
        lblCountdown.Location = New Point(67, 67)
        lblCountdown.Name = "lblCountdown"
        lblCountdown.Size = New Size(0, 13)
        lblCountdown.TabIndex = 0
        ' 
        ' HoursNumericUpDown1
        ' 
        HoursNumericUpDown1.Location = New Point(65, 30)
        HoursNumericUpDown1.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        HoursNumericUpDown1.Name = "HoursNumericUpDown1"
        HoursNumericUpDown1.Size = New Size(34, 20)
        HoursNumericUpDown1.TabIndex = 8
        ' 
        ' TurnON
        ' 
        TurnON.AutoSize = True
        TurnON.BackColor = Color.Transparent
        TurnON.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        TurnON.Location = New Point(9, 108)
        TurnON.Name = "TurnON"
        TurnON.Size = New Size(72, 17)
        TurnON.TabIndex = 16
        TurnON.Text = "Turn On"
        TurnON.UseVisualStyleBackColor = False
        ' 
        ' TurnOFF
        ' 
        TurnOFF.AutoSize = True
        TurnOFF.BackColor = Color.Transparent
        TurnOFF.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        TurnOFF.Location = New Point(9, 134)
        TurnOFF.Name = "TurnOFF"
        TurnOFF.Size = New Size(73, 17)
        TurnOFF.TabIndex = 18
        TurnOFF.Text = "Turn Off"
        TurnOFF.UseVisualStyleBackColor = False
        ' 
        ' TurnonPicker1
        ' 
        TurnonPicker1.CustomFormat = "HH:mm"
        TurnonPicker1.Format = DateTimePickerFormat.Custom
        TurnonPicker1.ImeMode = ImeMode.NoControl
        TurnonPicker1.Location = New Point(91, 105)
        TurnonPicker1.Name = "TurnonPicker1"
        TurnonPicker1.ShowUpDown = True
        TurnonPicker1.Size = New Size(54, 20)
        TurnonPicker1.TabIndex = 17
        TurnonPicker1.Value = New Date(2021, 4, 3, 0, 22, 0, 0)
        ' 
        ' TurnoffPicker1
        ' 
        TurnoffPicker1.CustomFormat = "HH:mm"
        TurnoffPicker1.Format = DateTimePickerFormat.Custom
        TurnoffPicker1.ImeMode = ImeMode.NoControl
        TurnoffPicker1.Location = New Point(91, 132)
        TurnoffPicker1.Name = "TurnoffPicker1"
        TurnoffPicker1.ShowUpDown = True
        TurnoffPicker1.Size = New Size(54, 20)
        TurnoffPicker1.TabIndex = 19
        TurnoffPicker1.Value = New Date(2021, 4, 3, 0, 22, 0, 0)
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.BackColor = Color.Transparent
        Label4.Font = New Font("Microsoft Sans Serif", 7F, FontStyle.Bold)
        Label4.Location = New Point(6, 160)
        Label4.Name = "Label4"
        Label4.Size = New Size(24, 13)
        Label4.TabIndex = 19
        Label4.Text = "Mo"
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.BackColor = Color.Transparent
        Label5.Font = New Font("Microsoft Sans Serif", 7F, FontStyle.Bold)
        Label5.Location = New Point(26, 160)
        Label5.Name = "Label5"
        Label5.Size = New Size(20, 13)
        Label5.TabIndex = 20
        Label5.Text = "Tu"
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.BackColor = Color.Transparent
        Label6.Font = New Font("Microsoft Sans Serif", 7F, FontStyle.Bold)
        Label6.Location = New Point(46, 160)
        Label6.Name = "Label6"
        Label6.Size = New Size(24, 13)
        Label6.TabIndex = 21
        Label6.Text = "We"
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.BackColor = Color.Transparent
        Label7.Font = New Font("Microsoft Sans Serif", 7F, FontStyle.Bold)
        Label7.Location = New Point(66, 160)
        Label7.Name = "Label7"
        Label7.Size = New Size(20, 13)
        Label7.TabIndex = 22
        Label7.Text = "Th"
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.BackColor = Color.Transparent
        Label8.Font = New Font("Microsoft Sans Serif", 7F, FontStyle.Bold)
        Label8.Location = New Point(86, 160)
        Label8.Name = "Label8"
        Label8.Size = New Size(18, 13)
        Label8.TabIndex = 23
        Label8.Text = "Fr"
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.BackColor = Color.Transparent
        Label9.Font = New Font("Microsoft Sans Serif", 7F, FontStyle.Bold)
        Label9.ForeColor = Color.Red
        Label9.Location = New Point(106, 160)
        Label9.Name = "Label9"
        Label9.Size = New Size(22, 13)
        Label9.TabIndex = 24
        Label9.Text = "Sa"
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.BackColor = Color.Transparent
        Label10.Font = New Font("Microsoft Sans Serif", 7F, FontStyle.Bold)
        Label10.ForeColor = Color.Red
        Label10.Location = New Point(126, 160)
        Label10.Name = "Label10"
        Label10.Size = New Size(22, 13)
        Label10.TabIndex = 25
        Label10.Text = "Su"
        ' 
        ' MonBox
        ' 
        MonBox.AutoSize = True
        MonBox.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        MonBox.Location = New Point(10, 176)
        MonBox.Name = "MonBox"
        MonBox.Size = New Size(15, 14)
        MonBox.TabIndex = 20
        MonBox.UseVisualStyleBackColor = True
        ' 
        ' TueBox
        ' 
        TueBox.AutoSize = True
        TueBox.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        TueBox.Location = New Point(30, 176)
        TueBox.Name = "TueBox"
        TueBox.Size = New Size(15, 14)
        TueBox.TabIndex = 21
        TueBox.UseVisualStyleBackColor = True
        ' 
        ' WedBox
        ' 
        WedBox.AutoSize = True
        WedBox.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        WedBox.Location = New Point(50, 176)
        WedBox.Name = "WedBox"
        WedBox.Size = New Size(15, 14)
        WedBox.TabIndex = 22
        WedBox.UseVisualStyleBackColor = True
        ' 
        ' ThuBox
        ' 
        ThuBox.AutoSize = True
        ThuBox.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        ThuBox.Location = New Point(70, 176)
        ThuBox.Name = "ThuBox"
        ThuBox.Size = New Size(15, 14)
        ThuBox.TabIndex = 23
        ThuBox.UseVisualStyleBackColor = True
        ' 
        ' SatBox
        ' 
        SatBox.AutoSize = True
        SatBox.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        SatBox.Location = New Point(110, 176)
        SatBox.Name = "SatBox"
        SatBox.Size = New Size(15, 14)
        SatBox.TabIndex = 25
        SatBox.UseVisualStyleBackColor = True
        ' 
        ' SunBox
        ' 
        SunBox.AutoSize = True
        SunBox.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        SunBox.Location = New Point(130, 176)
        SunBox.Name = "SunBox"
        SunBox.Size = New Size(15, 14)
        SunBox.TabIndex = 26
        SunBox.UseVisualStyleBackColor = True
        ' 
        ' FriBox
        ' 
        FriBox.AutoSize = True
        FriBox.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        FriBox.Location = New Point(90, 176)
        FriBox.Name = "FriBox"
        FriBox.Size = New Size(15, 14)
        FriBox.TabIndex = 24
        FriBox.UseVisualStyleBackColor = True
        ' 
        ' Programtousebox
        ' 
        Programtousebox.BackColor = Color.Transparent
        Programtousebox.Controls.Add(inmeetingzoom)
        Programtousebox.Controls.Add(inmeetingnewteams)
        Programtousebox.Controls.Add(inmeetingteams)
        Programtousebox.Controls.Add(FlowLayoutPanel5)
        Programtousebox.ForeColor = Color.DarkKhaki
        Programtousebox.Location = New Point(6, 12)
        Programtousebox.Name = "Programtousebox"
        Programtousebox.Size = New Size(189, 85)
        Programtousebox.TabIndex = 35
        Programtousebox.TabStop = False
        Programtousebox.Text = "Program to use"
        ' 
        ' inmeetingzoom
        ' 
        inmeetingzoom.AutoSize = True
        inmeetingzoom.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        inmeetingzoom.ForeColor = Color.Crimson
        inmeetingzoom.Location = New Point(120, 49)
        inmeetingzoom.Margin = New Padding(0)
        inmeetingzoom.Name = "inmeetingzoom"
        inmeetingzoom.Size = New Size(65, 13)
        inmeetingzoom.TabIndex = 56
        inmeetingzoom.Text = "🎙Meeting"
        ' 
        ' inmeetingnewteams
        ' 
        inmeetingnewteams.AutoSize = True
        inmeetingnewteams.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        inmeetingnewteams.ForeColor = Color.Crimson
        inmeetingnewteams.Location = New Point(120, 33)
        inmeetingnewteams.Margin = New Padding(0)
        inmeetingnewteams.Name = "inmeetingnewteams"
        inmeetingnewteams.Size = New Size(65, 13)
        inmeetingnewteams.TabIndex = 59
        inmeetingnewteams.Text = "🎙Meeting"
        ' 
        ' inmeetingteams
        ' 
        inmeetingteams.AutoSize = True
        inmeetingteams.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        inmeetingteams.ForeColor = Color.Crimson
        inmeetingteams.Location = New Point(120, 18)
        inmeetingteams.Margin = New Padding(0)
        inmeetingteams.Name = "inmeetingteams"
        inmeetingteams.Size = New Size(65, 13)
        inmeetingteams.TabIndex = 55
        inmeetingteams.Text = "🎙Meeting"
        ' 
        ' FlowLayoutPanel5
        ' 
        FlowLayoutPanel5.Controls.Add(UseteamsBox)
        FlowLayoutPanel5.Controls.Add(UsenewteamsBox)
        FlowLayoutPanel5.Controls.Add(UseZoomBox)
        FlowLayoutPanel5.Location = New Point(5, 15)
        FlowLayoutPanel5.Margin = New Padding(0)
        FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        FlowLayoutPanel5.Size = New Size(113, 51)
        FlowLayoutPanel5.TabIndex = 60
        ' 
        ' UseteamsBox
        ' 
        UseteamsBox.AutoSize = True
        UseteamsBox.BackColor = Color.Transparent
        UseteamsBox.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        UseteamsBox.Location = New Point(0, 0)
        UseteamsBox.Margin = New Padding(0)
        UseteamsBox.Name = "UseteamsBox"
        UseteamsBox.Size = New Size(85, 17)
        UseteamsBox.TabIndex = 13
        UseteamsBox.Text = "MS Teams"
        UseteamsBox.UseVisualStyleBackColor = False
        ' 
        ' UsenewteamsBox
        ' 
        UsenewteamsBox.AutoSize = True
        UsenewteamsBox.BackColor = Color.Transparent
        UsenewteamsBox.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        UsenewteamsBox.Location = New Point(0, 17)
        UsenewteamsBox.Margin = New Padding(0)
        UsenewteamsBox.Name = "UsenewteamsBox"
        UsenewteamsBox.Size = New Size(114, 17)
        UsenewteamsBox.TabIndex = 58
        UsenewteamsBox.Text = "New MS Teams"
        UsenewteamsBox.UseVisualStyleBackColor = False
        ' 
        ' UseZoomBox
        ' 
        UseZoomBox.AutoSize = True
        UseZoomBox.BackColor = Color.Transparent
        UseZoomBox.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        UseZoomBox.Location = New Point(0, 34)
        UseZoomBox.Margin = New Padding(0)
        UseZoomBox.Name = "UseZoomBox"
        UseZoomBox.Size = New Size(57, 17)
        UseZoomBox.TabIndex = 15
        UseZoomBox.Text = "Zoom"
        UseZoomBox.UseVisualStyleBackColor = False
        ' 
        ' inmeetingskype
        ' 
        inmeetingskype.AutoSize = True
        inmeetingskype.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        inmeetingskype.ForeColor = Color.Crimson
        inmeetingskype.Location = New Point(1031, 264)
        inmeetingskype.Margin = New Padding(0)
        inmeetingskype.Name = "inmeetingskype"
        inmeetingskype.Size = New Size(65, 13)
        inmeetingskype.TabIndex = 57
        inmeetingskype.Text = "🎙Meeting"
        ' 
        ' UseSkypeBox
        ' 
        UseSkypeBox.AutoSize = True
        UseSkypeBox.BackColor = Color.Transparent
        UseSkypeBox.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        UseSkypeBox.Location = New Point(1015, 242)
        UseSkypeBox.Margin = New Padding(0)
        UseSkypeBox.Name = "UseSkypeBox"
        UseSkypeBox.Size = New Size(61, 17)
        UseSkypeBox.TabIndex = 14
        UseSkypeBox.Text = "Skype"
        UseSkypeBox.UseVisualStyleBackColor = False
        ' 
        ' saveconfigbtn
        ' 
        saveconfigbtn.AutoSize = True
        saveconfigbtn.BackColor = Color.Transparent
        saveconfigbtn.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        saveconfigbtn.Location = New Point(3, 195)
        saveconfigbtn.Name = "saveconfigbtn"
        saveconfigbtn.Size = New Size(76, 13)
        saveconfigbtn.TabIndex = 27
        saveconfigbtn.Text = "Save Config"
        saveconfigbtn.Visible = False
        ' 
        ' ProgressBar1
        ' 
        ProgressBar1.ForeColor = Color.DarkKhaki
        ProgressBar1.Location = New Point(100, 195)
        ProgressBar1.Name = "ProgressBar1"
        ProgressBar1.Size = New Size(95, 13)
        ProgressBar1.Style = ProgressBarStyle.Continuous
        ProgressBar1.TabIndex = 45
        ' 
        ' Infbtn
        ' 
        Infbtn.AutoSize = True
        Infbtn.BackColor = Color.Transparent
        Infbtn.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Infbtn.Location = New Point(121, 195)
        Infbtn.Name = "Infbtn"
        Infbtn.Size = New Size(74, 13)
        Infbtn.TabIndex = 28
        Infbtn.Text = "Info Hub >>"
        ' 
        ' scheduleGroupBox
        ' 
        scheduleGroupBox.BackColor = Color.Transparent
        scheduleGroupBox.Controls.Add(ProgressBar1)
        scheduleGroupBox.Controls.Add(saveconfigbtn)
        scheduleGroupBox.Controls.Add(Infbtn)
        scheduleGroupBox.Controls.Add(Programtousebox)
        scheduleGroupBox.Controls.Add(FriBox)
        scheduleGroupBox.Controls.Add(SunBox)
        scheduleGroupBox.Controls.Add(SatBox)
        scheduleGroupBox.Controls.Add(ThuBox)
        scheduleGroupBox.Controls.Add(WedBox)
        scheduleGroupBox.Controls.Add(TueBox)
        scheduleGroupBox.Controls.Add(MonBox)
        scheduleGroupBox.Controls.Add(Label10)
        scheduleGroupBox.Controls.Add(Label9)
        scheduleGroupBox.Controls.Add(Label8)
        scheduleGroupBox.Controls.Add(Label7)
        scheduleGroupBox.Controls.Add(Label6)
        scheduleGroupBox.Controls.Add(Label5)
        scheduleGroupBox.Controls.Add(Label4)
        scheduleGroupBox.Controls.Add(TurnoffPicker1)
        scheduleGroupBox.Controls.Add(TurnonPicker1)
        scheduleGroupBox.Controls.Add(TurnOFF)
        scheduleGroupBox.Controls.Add(TurnON)
        scheduleGroupBox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        scheduleGroupBox.ForeColor = Color.DarkKhaki
        scheduleGroupBox.Location = New Point(2, 152)
        scheduleGroupBox.Name = "scheduleGroupBox"
        scheduleGroupBox.Size = New Size(200, 213)
        scheduleGroupBox.TabIndex = 14
        scheduleGroupBox.TabStop = False
        scheduleGroupBox.Text = "Schedule ON/OFF"
        ' 
        ' tmrCountDown
        ' 
        tmrCountDown.Interval = 500
        ' 
        ' Button3
        ' 
        Button3.BackColor = SystemColors.ActiveCaptionText
        Button3.ForeColor = Color.DarkKhaki
        Button3.Location = New Point(1266, 269)
        Button3.Name = "Button3"
        Button3.Size = New Size(21, 22)
        Button3.TabIndex = 39
        Button3.Text = "F"
        Button3.UseVisualStyleBackColor = False
        ' 
        ' RichTextBox1
        ' 
        RichTextBox1.Location = New Point(1360, 531)
        RichTextBox1.Name = "RichTextBox1"
        RichTextBox1.Size = New Size(358, 201)
        RichTextBox1.TabIndex = 45
        RichTextBox1.Text = ""
        ' 
        ' GroupBox5
        ' 
        GroupBox5.Controls.Add(Button2)
        GroupBox5.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GroupBox5.ForeColor = Color.DarkKhaki
        GroupBox5.Location = New Point(1899, 169)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New Size(154, 80)
        GroupBox5.TabIndex = 51
        GroupBox5.TabStop = False
        GroupBox5.Text = "Shortcuts"
        ' 
        ' Button2
        ' 
        Button2.BackColor = Color.Transparent
        Button2.BackgroundImageLayout = ImageLayout.Stretch
        Button2.FlatStyle = FlatStyle.Flat
        Button2.ForeColor = SystemColors.ActiveCaptionText
        Button2.Location = New Point(105, 18)
        Button2.Name = "Button2"
        Button2.Size = New Size(37, 37)
        Button2.TabIndex = 42
        Button2.UseVisualStyleBackColor = False
        ' 
        ' Label22
        ' 
        Label22.AutoSize = True
        Label22.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label22.ForeColor = Color.DarkKhaki
        Label22.Location = New Point(1864, 352)
        Label22.Name = "Label22"
        Label22.Size = New Size(65, 13)
        Label22.TabIndex = 48
        Label22.Text = "Save Config"
        ' 
        ' Label21
        ' 
        Label21.AutoSize = True
        Label21.Font = New Font("Microsoft Sans Serif", 7.5F)
        Label21.ForeColor = Color.DarkKhaki
        Label21.Location = New Point(1, 282)
        Label21.Name = "Label21"
        Label21.Size = New Size(67, 13)
        Label21.TabIndex = 19
        Label21.Text = "Last Update:"
        ' 
        ' Lastupdate
        ' 
        Lastupdate.AutoSize = True
        Lastupdate.BackColor = Color.Transparent
        Lastupdate.Font = New Font("Microsoft Sans Serif", 7F)
        Lastupdate.ForeColor = Color.DarkKhaki
        Lastupdate.Location = New Point(63, 282)
        Lastupdate.Name = "Lastupdate"
        Lastupdate.Size = New Size(86, 13)
        Lastupdate.TabIndex = 20
        Lastupdate.Text = "Lastupdatevalue"
        ' 
        ' GroupBoxweather
        ' 
        GroupBoxweather.BackColor = Color.Transparent
        GroupBoxweather.Controls.Add(tbCity)
        GroupBoxweather.Controls.Add(Weatherdescription)
        GroupBoxweather.Controls.Add(lbNowDegree)
        GroupBoxweather.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold)
        GroupBoxweather.ForeColor = Color.DarkKhaki
        GroupBoxweather.Location = New Point(6, 111)
        GroupBoxweather.Name = "GroupBoxweather"
        GroupBoxweather.Size = New Size(188, 72)
        GroupBoxweather.TabIndex = 36
        GroupBoxweather.TabStop = False
        GroupBoxweather.Text = "Weather Info:"
        ' 
        ' tbCity
        ' 
        tbCity.AutoSize = True
        tbCity.Font = New Font("Microsoft Sans Serif", 9F)
        tbCity.Location = New Point(6, 16)
        tbCity.Name = "tbCity"
        tbCity.Size = New Size(26, 15)
        tbCity.TabIndex = 34
        tbCity.Text = "City"
        ' 
        ' Weatherdescription
        ' 
        Weatherdescription.AutoSize = True
        Weatherdescription.Font = New Font("Microsoft Sans Serif", 9F)
        Weatherdescription.Location = New Point(6, 52)
        Weatherdescription.Name = "Weatherdescription"
        Weatherdescription.Size = New Size(63, 15)
        Weatherdescription.TabIndex = 15
        Weatherdescription.Text = "Weather d"
        ' 
        ' lbNowDegree
        ' 
        lbNowDegree.AutoSize = True
        lbNowDegree.Font = New Font("Microsoft Sans Serif", 9F)
        lbNowDegree.Location = New Point(6, 34)
        lbNowDegree.Name = "lbNowDegree"
        lbNowDegree.Size = New Size(39, 15)
        lbNowDegree.TabIndex = 14
        lbNowDegree.Text = "Temp"
        ' 
        ' GroupBoxIP
        ' 
        GroupBoxIP.BackColor = Color.Transparent
        GroupBoxIP.Controls.Add(RefreshIPbtn)
        GroupBoxIP.Controls.Add(ramusage)
        GroupBoxIP.Controls.Add(Label19)
        GroupBoxIP.Controls.Add(tbPublicIP)
        GroupBoxIP.Controls.Add(Cpusage)
        GroupBoxIP.Controls.Add(Label18)
        GroupBoxIP.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold)
        GroupBoxIP.ForeColor = Color.DarkKhaki
        GroupBoxIP.Location = New Point(6, 9)
        GroupBoxIP.Name = "GroupBoxIP"
        GroupBoxIP.Size = New Size(188, 105)
        GroupBoxIP.TabIndex = 37
        GroupBoxIP.TabStop = False
        GroupBoxIP.Text = "System:"
        ' 
        ' RefreshIPbtn
        ' 
        RefreshIPbtn.AutoSize = True
        RefreshIPbtn.BackColor = Color.Transparent
        RefreshIPbtn.Font = New Font("Microsoft Sans Serif", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        RefreshIPbtn.Location = New Point(160, 0)
        RefreshIPbtn.Name = "RefreshIPbtn"
        RefreshIPbtn.Size = New Size(34, 31)
        RefreshIPbtn.TabIndex = 31
        RefreshIPbtn.Text = "⟳"
        ' 
        ' ramusage
        ' 
        ramusage.AutoSize = True
        ramusage.Font = New Font("Microsoft Sans Serif", 9F)
        ramusage.Location = New Point(76, 35)
        ramusage.Name = "ramusage"
        ramusage.Size = New Size(74, 15)
        ramusage.TabIndex = 30
        ramusage.Text = "Ram usage:"
        ' 
        ' Label19
        ' 
        Label19.AutoSize = True
        Label19.Font = New Font("Microsoft Sans Serif", 9F)
        Label19.Location = New Point(6, 35)
        Label19.Name = "Label19"
        Label19.Size = New Size(74, 15)
        Label19.TabIndex = 29
        Label19.Text = "RAM usage:"
        ' 
        ' tbPublicIP
        ' 
        tbPublicIP.Font = New Font("Microsoft Sans Serif", 9F)
        tbPublicIP.Location = New Point(6, 52)
        tbPublicIP.Name = "tbPublicIP"
        tbPublicIP.Size = New Size(176, 48)
        tbPublicIP.TabIndex = 15
        tbPublicIP.Text = "Public IP:"
        ' 
        ' Cpusage
        ' 
        Cpusage.AutoSize = True
        Cpusage.Font = New Font("Microsoft Sans Serif", 9F)
        Cpusage.Location = New Point(76, 18)
        Cpusage.Name = "Cpusage"
        Cpusage.Size = New Size(69, 15)
        Cpusage.TabIndex = 28
        Cpusage.Text = "Cpu usage:"
        ' 
        ' Label18
        ' 
        Label18.AutoSize = True
        Label18.Font = New Font("Microsoft Sans Serif", 9F)
        Label18.Location = New Point(6, 18)
        Label18.Name = "Label18"
        Label18.Size = New Size(72, 15)
        Label18.TabIndex = 27
        Label18.Text = "CPU usage:"
        ' 
        ' Infobox
        ' 
        Infobox.Controls.Add(GroupBoxIP)
        Infobox.Controls.Add(infbtn2)
        Infobox.Controls.Add(GroupBoxweather)
        Infobox.Controls.Add(Lastupdate)
        Infobox.Controls.Add(Groupboxnews)
        Infobox.Controls.Add(Label21)
        Infobox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Infobox.ForeColor = Color.DarkKhaki
        Infobox.Location = New Point(920, 390)
        Infobox.Name = "Infobox"
        Infobox.Size = New Size(200, 299)
        Infobox.TabIndex = 47
        Infobox.TabStop = False
        ' 
        ' infbtn2
        ' 
        infbtn2.AutoSize = True
        infbtn2.BackColor = Color.Transparent
        infbtn2.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        infbtn2.Location = New Point(179, 282)
        infbtn2.Name = "infbtn2"
        infbtn2.Size = New Size(21, 13)
        infbtn2.TabIndex = 44
        infbtn2.Text = "<<"
        ' 
        ' Groupboxnews
        ' 
        Groupboxnews.BackColor = Color.Transparent
        Groupboxnews.Controls.Add(clickhereformore)
        Groupboxnews.Controls.Add(latenews)
        Groupboxnews.Controls.Add(Label30)
        Groupboxnews.Font = New Font("Microsoft Sans Serif", 10F, FontStyle.Bold)
        Groupboxnews.ForeColor = Color.DarkKhaki
        Groupboxnews.Location = New Point(6, 186)
        Groupboxnews.Name = "Groupboxnews"
        Groupboxnews.Size = New Size(188, 93)
        Groupboxnews.TabIndex = 12
        Groupboxnews.TabStop = False
        Groupboxnews.Text = "Latest News"
        ' 
        ' clickhereformore
        ' 
        clickhereformore.AutoSize = True
        clickhereformore.Font = New Font("Microsoft Sans Serif", 7.5F)
        clickhereformore.Location = New Point(6, 75)
        clickhereformore.Name = "clickhereformore"
        clickhereformore.Size = New Size(96, 13)
        clickhereformore.TabIndex = 22
        clickhereformore.Text = "Click here for more!"
        ' 
        ' latenews
        ' 
        latenews.Font = New Font("Microsoft Sans Serif", 9F)
        latenews.Location = New Point(6, 16)
        latenews.Name = "latenews"
        latenews.Size = New Size(176, 59)
        latenews.TabIndex = 1
        latenews.Text = "Latest News"
        ' 
        ' Label30
        ' 
        Label30.AutoSize = True
        Label30.Location = New Point(67, 62)
        Label30.Name = "Label30"
        Label30.Size = New Size(0, 17)
        Label30.TabIndex = 0
        ' 
        ' LinksutilitiespremiumGroupBox
        ' 
        LinksutilitiespremiumGroupBox.Controls.Add(clear_log_btn)
        LinksutilitiespremiumGroupBox.Controls.Add(versaolabelletter)
        LinksutilitiespremiumGroupBox.Controls.Add(FlowLayoutPanel3)
        LinksutilitiespremiumGroupBox.Controls.Add(Label34)
        LinksutilitiespremiumGroupBox.Controls.Add(Donation_btn)
        LinksutilitiespremiumGroupBox.Controls.Add(Loglbll)
        LinksutilitiespremiumGroupBox.Controls.Add(Debugtextbox)
        LinksutilitiespremiumGroupBox.Controls.Add(delcfgfilebtn)
        LinksutilitiespremiumGroupBox.Controls.Add(youtubelink)
        LinksutilitiespremiumGroupBox.Controls.Add(Versaolabel)
        LinksutilitiespremiumGroupBox.Controls.Add(Helpbtn)
        LinksutilitiespremiumGroupBox.Controls.Add(Generalsettingsflow)
        LinksutilitiespremiumGroupBox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LinksutilitiespremiumGroupBox.ForeColor = Color.DarkKhaki
        LinksutilitiespremiumGroupBox.Location = New Point(218, -2)
        LinksutilitiespremiumGroupBox.Name = "LinksutilitiespremiumGroupBox"
        LinksutilitiespremiumGroupBox.Size = New Size(504, 366)
        LinksutilitiespremiumGroupBox.TabIndex = 52
        LinksutilitiespremiumGroupBox.TabStop = False
        LinksutilitiespremiumGroupBox.Text = "Links and Utilities:"
        ' 
        ' clear_log_btn
        ' 
        clear_log_btn.AutoSize = True
        clear_log_btn.BackColor = Color.Transparent
        clear_log_btn.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        clear_log_btn.ForeColor = Color.DarkKhaki
        clear_log_btn.Location = New Point(207, 322)
        clear_log_btn.Name = "clear_log_btn"
        clear_log_btn.Size = New Size(48, 13)
        clear_log_btn.TabIndex = 93
        clear_log_btn.Text = "Clear log"
        ' 
        ' versaolabelletter
        ' 
        versaolabelletter.AutoSize = True
        versaolabelletter.BackColor = Color.Transparent
        versaolabelletter.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        versaolabelletter.ForeColor = Color.DarkKhaki
        versaolabelletter.Location = New Point(484, 16)
        versaolabelletter.Name = "versaolabelletter"
        versaolabelletter.Size = New Size(16, 13)
        versaolabelletter.TabIndex = 92
        versaolabelletter.Text = "G"
        ' 
        ' FlowLayoutPanel3
        ' 
        FlowLayoutPanel3.Controls.Add(Msteams_button)
        FlowLayoutPanel3.Controls.Add(New_Teams_button)
        FlowLayoutPanel3.Controls.Add(MSskipe_button)
        FlowLayoutPanel3.Controls.Add(Zoom_button)
        FlowLayoutPanel3.Location = New Point(24, 323)
        FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        FlowLayoutPanel3.Size = New Size(160, 39)
        FlowLayoutPanel3.TabIndex = 66
        ' 
        ' Msteams_button
        ' 
        Msteams_button.BackColor = Color.Black
        Msteams_button.BackgroundImage = My.Resources.teams
        Msteams_button.BackgroundImageLayout = ImageLayout.Stretch
        Msteams_button.FlatStyle = FlatStyle.Popup
        Msteams_button.ForeColor = Color.Black
        Msteams_button.Location = New Point(3, 3)
        Msteams_button.Name = "Msteams_button"
        Msteams_button.Size = New Size(30, 30)
        Msteams_button.TabIndex = 49
        Msteams_button.UseVisualStyleBackColor = False
        ' 
        ' New_Teams_button
        ' 
        New_Teams_button.BackColor = Color.Black
        New_Teams_button.BackgroundImage = CType(resources.GetObject("New_Teams_button.BackgroundImage"), Image)
        New_Teams_button.BackgroundImageLayout = ImageLayout.Stretch
        New_Teams_button.FlatStyle = FlatStyle.Popup
        New_Teams_button.ForeColor = Color.Black
        New_Teams_button.Location = New Point(39, 3)
        New_Teams_button.Name = "New_Teams_button"
        New_Teams_button.Size = New Size(30, 30)
        New_Teams_button.TabIndex = 51
        New_Teams_button.UseVisualStyleBackColor = False
        ' 
        ' MSskipe_button
        ' 
        MSskipe_button.BackColor = Color.Black
        MSskipe_button.FlatAppearance.BorderSize = 0
        MSskipe_button.FlatStyle = FlatStyle.Popup
        MSskipe_button.Image = CType(resources.GetObject("MSskipe_button.Image"), Image)
        MSskipe_button.Location = New Point(75, 3)
        MSskipe_button.Name = "MSskipe_button"
        MSskipe_button.Size = New Size(30, 30)
        MSskipe_button.TabIndex = 48
        MSskipe_button.UseVisualStyleBackColor = False
        ' 
        ' Zoom_button
        ' 
        Zoom_button.BackColor = SystemColors.ActiveCaptionText
        Zoom_button.BackgroundImage = My.Resources.zoom
        Zoom_button.BackgroundImageLayout = ImageLayout.Zoom
        Zoom_button.FlatAppearance.BorderSize = 0
        Zoom_button.FlatStyle = FlatStyle.Popup
        Zoom_button.Location = New Point(111, 3)
        Zoom_button.Name = "Zoom_button"
        Zoom_button.Size = New Size(30, 30)
        Zoom_button.TabIndex = 50
        Zoom_button.UseVisualStyleBackColor = False
        ' 
        ' Label34
        ' 
        Label34.AutoSize = True
        Label34.BackColor = Color.Transparent
        Label34.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold)
        Label34.ForeColor = Color.DarkKhaki
        Label34.Location = New Point(57, 300)
        Label34.Name = "Label34"
        Label34.Padding = New Padding(0, 6, 0, 0)
        Label34.Size = New Size(91, 19)
        Label34.TabIndex = 63
        Label34.Text = "Apps shorcuts:"
        ' 
        ' Donation_btn
        ' 
        Donation_btn.AutoSize = True
        Donation_btn.BackColor = Color.Transparent
        Donation_btn.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Donation_btn.ForeColor = Color.DarkKhaki
        Donation_btn.Location = New Point(46, 36)
        Donation_btn.Name = "Donation_btn"
        Donation_btn.Size = New Size(147, 13)
        Donation_btn.TabIndex = 41
        Donation_btn.Text = "Help Us Today: Donate Now!"
        ' 
        ' Loglbll
        ' 
        Loglbll.AutoSize = True
        Loglbll.BackColor = Color.Transparent
        Loglbll.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Loglbll.ForeColor = Color.DarkKhaki
        Loglbll.Location = New Point(207, 14)
        Loglbll.Name = "Loglbll"
        Loglbll.Size = New Size(181, 13)
        Loglbll.TabIndex = 85
        Loglbll.Text = "Live Log: Real-time activity from app."
        ' 
        ' Debugtextbox
        ' 
        Debugtextbox.BackColor = SystemColors.InactiveCaptionText
        Debugtextbox.BorderStyle = BorderStyle.FixedSingle
        Debugtextbox.Font = New Font("Microsoft Sans Serif", 8.25F)
        Debugtextbox.ForeColor = Color.DarkKhaki
        Debugtextbox.Location = New Point(210, 32)
        Debugtextbox.Name = "Debugtextbox"
        Debugtextbox.ReadOnly = True
        Debugtextbox.Size = New Size(291, 287)
        Debugtextbox.TabIndex = 84
        Debugtextbox.Text = ""
        ' 
        ' delcfgfilebtn
        ' 
        delcfgfilebtn.AutoSize = True
        delcfgfilebtn.BackColor = Color.Transparent
        delcfgfilebtn.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        delcfgfilebtn.ForeColor = Color.DarkKhaki
        delcfgfilebtn.Location = New Point(46, 16)
        delcfgfilebtn.Name = "delcfgfilebtn"
        delcfgfilebtn.Size = New Size(90, 13)
        delcfgfilebtn.TabIndex = 40
        delcfgfilebtn.Text = "Delete Config File"
        ' 
        ' youtubelink
        ' 
        youtubelink.BackColor = SystemColors.ActiveCaptionText
        youtubelink.BackgroundImage = My.Resources.logotipo
        youtubelink.BackgroundImageLayout = ImageLayout.Zoom
        youtubelink.FlatAppearance.BorderSize = 0
        youtubelink.FlatStyle = FlatStyle.Popup
        youtubelink.Location = New Point(8, 16)
        youtubelink.Name = "youtubelink"
        youtubelink.Size = New Size(39, 34)
        youtubelink.TabIndex = 8
        youtubelink.UseVisualStyleBackColor = False
        ' 
        ' Helpbtn
        ' 
        Helpbtn.BackColor = Color.Black
        Helpbtn.BackgroundImage = My.Resources.Resources.info__1_
        Helpbtn.BackgroundImageLayout = ImageLayout.Zoom
        Helpbtn.FlatAppearance.BorderSize = 0
        Helpbtn.FlatStyle = FlatStyle.Popup
        Helpbtn.Location = New Point(458, 325)
        Helpbtn.Name = "Helpbtn"
        Helpbtn.Size = New Size(43, 36)
        Helpbtn.TabIndex = 90
        Helpbtn.UseVisualStyleBackColor = False
        ' 
        ' Generalsettingsflow
        ' 
        Generalsettingsflow.Controls.Add(Label11)
        Generalsettingsflow.Controls.Add(Startup)
        Generalsettingsflow.Controls.Add(Startminimizedbox)
        Generalsettingsflow.Controls.Add(Usefulinfobox)
        Generalsettingsflow.Controls.Add(Disabletooltipsbox)
        Generalsettingsflow.Controls.Add(Label35)
        Generalsettingsflow.Controls.Add(RandomizeTurnONOFFbox)
        Generalsettingsflow.Controls.Add(Forceturnoffcheckbox)
        Generalsettingsflow.Controls.Add(Disablenetworkcheckbox)
        Generalsettingsflow.Controls.Add(suspendcomputerturnoffbox)
        Generalsettingsflow.Controls.Add(KeepmonitoraliveafterTurnONbox)
        Generalsettingsflow.Location = New Point(8, 53)
        Generalsettingsflow.Name = "Generalsettingsflow"
        Generalsettingsflow.Size = New Size(189, 252)
        Generalsettingsflow.TabIndex = 62
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.BackColor = Color.Transparent
        Label11.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold)
        Label11.Location = New Point(3, 0)
        Label11.Name = "Label11"
        Label11.Size = New Size(62, 15)
        Label11.TabIndex = 56
        Label11.Text = "General:"
        ' 
        ' Startup
        ' 
        Startup.AutoSize = True
        Startup.BackColor = Color.Transparent
        Startup.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Startup.ForeColor = Color.DarkKhaki
        Startup.Location = New Point(1, 16)
        Startup.Margin = New Padding(1)
        Startup.Name = "Startup"
        Startup.Padding = New Padding(0, 4, 0, 0)
        Startup.Size = New Size(139, 21)
        Startup.TabIndex = 43
        Startup.Text = "Auto Start with windows"
        Startup.UseVisualStyleBackColor = False
        ' 
        ' Startminimizedbox
        ' 
        Startminimizedbox.AutoSize = True
        Startminimizedbox.BackColor = Color.Transparent
        Startminimizedbox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Startminimizedbox.ForeColor = Color.DarkKhaki
        Startminimizedbox.Location = New Point(1, 39)
        Startminimizedbox.Margin = New Padding(1)
        Startminimizedbox.Name = "Startminimizedbox"
        Startminimizedbox.Size = New Size(97, 17)
        Startminimizedbox.TabIndex = 42
        Startminimizedbox.Text = "Start Minimized"
        Startminimizedbox.UseVisualStyleBackColor = False
        ' 
        ' Usefulinfobox
        ' 
        Usefulinfobox.AutoSize = True
        Usefulinfobox.BackColor = Color.Transparent
        Usefulinfobox.Font = New Font("Microsoft Sans Serif", 8.25F)
        Usefulinfobox.ForeColor = Color.DarkKhaki
        Usefulinfobox.Location = New Point(1, 58)
        Usefulinfobox.Margin = New Padding(1)
        Usefulinfobox.Name = "Usefulinfobox"
        Usefulinfobox.Size = New Size(139, 17)
        Usefulinfobox.TabIndex = 44
        Usefulinfobox.Text = "Display info hub on start"
        Usefulinfobox.UseVisualStyleBackColor = False
        ' 
        ' Disabletooltipsbox
        ' 
        Disabletooltipsbox.AutoSize = True
        Disabletooltipsbox.BackColor = Color.Transparent
        Disabletooltipsbox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Disabletooltipsbox.ForeColor = Color.DarkKhaki
        Disabletooltipsbox.Location = New Point(1, 77)
        Disabletooltipsbox.Margin = New Padding(1)
        Disabletooltipsbox.Name = "Disabletooltipsbox"
        Disabletooltipsbox.Size = New Size(97, 17)
        Disabletooltipsbox.TabIndex = 45
        Disabletooltipsbox.Text = "Disable tooltips"
        Disabletooltipsbox.UseVisualStyleBackColor = False
        ' 
        ' Label35
        ' 
        Label35.AutoSize = True
        Label35.BackColor = Color.Transparent
        Label35.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold)
        Label35.ForeColor = Color.DarkKhaki
        Label35.Location = New Point(3, 95)
        Label35.Name = "Label35"
        Label35.Size = New Size(128, 15)
        Label35.TabIndex = 64
        Label35.Text = "Advanced Settings:"
        ' 
        ' RandomizeTurnONOFFbox
        ' 
        RandomizeTurnONOFFbox.AutoSize = True
        RandomizeTurnONOFFbox.BackColor = Color.Transparent
        RandomizeTurnONOFFbox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        RandomizeTurnONOFFbox.ForeColor = Color.DarkKhaki
        RandomizeTurnONOFFbox.Location = New Point(1, 111)
        RandomizeTurnONOFFbox.Margin = New Padding(1)
        RandomizeTurnONOFFbox.Name = "RandomizeTurnONOFFbox"
        RandomizeTurnONOFFbox.Padding = New Padding(0, 4, 0, 0)
        RandomizeTurnONOFFbox.Size = New Size(148, 21)
        RandomizeTurnONOFFbox.TabIndex = 67
        RandomizeTurnONOFFbox.Text = "Randomize Turn ON/OFF"
        RandomizeTurnONOFFbox.UseVisualStyleBackColor = False
        ' 
        ' Forceturnoffcheckbox
        ' 
        Forceturnoffcheckbox.AutoSize = True
        Forceturnoffcheckbox.BackColor = Color.Transparent
        Forceturnoffcheckbox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Forceturnoffcheckbox.ForeColor = Color.DarkKhaki
        Forceturnoffcheckbox.Location = New Point(1, 134)
        Forceturnoffcheckbox.Margin = New Padding(1)
        Forceturnoffcheckbox.Name = "Forceturnoffcheckbox"
        Forceturnoffcheckbox.Size = New Size(175, 17)
        Forceturnoffcheckbox.TabIndex = 68
        Forceturnoffcheckbox.Text = "Force Turn Off During Meetings"
        Forceturnoffcheckbox.UseVisualStyleBackColor = False
        ' 
        ' Disablenetworkcheckbox
        ' 
        Disablenetworkcheckbox.AutoSize = True
        Disablenetworkcheckbox.BackColor = Color.Transparent
        Disablenetworkcheckbox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Disablenetworkcheckbox.ForeColor = Color.DarkKhaki
        Disablenetworkcheckbox.Location = New Point(1, 153)
        Disablenetworkcheckbox.Margin = New Padding(1)
        Disablenetworkcheckbox.Name = "Disablenetworkcheckbox"
        Disablenetworkcheckbox.Size = New Size(137, 17)
        Disablenetworkcheckbox.TabIndex = 65
        Disablenetworkcheckbox.Text = "Disable Network check"
        Disablenetworkcheckbox.UseVisualStyleBackColor = False
        ' 
        ' suspendcomputerturnoffbox
        ' 
        suspendcomputerturnoffbox.AutoSize = True
        suspendcomputerturnoffbox.BackColor = Color.Transparent
        suspendcomputerturnoffbox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        suspendcomputerturnoffbox.ForeColor = Color.DarkKhaki
        suspendcomputerturnoffbox.Location = New Point(1, 172)
        suspendcomputerturnoffbox.Margin = New Padding(1)
        suspendcomputerturnoffbox.Name = "suspendcomputerturnoffbox"
        suspendcomputerturnoffbox.Size = New Size(165, 17)
        suspendcomputerturnoffbox.TabIndex = 47
        suspendcomputerturnoffbox.Text = "Enable Computer Suspension"
        suspendcomputerturnoffbox.UseVisualStyleBackColor = False
        ' 
        ' KeepmonitoraliveafterTurnONbox
        ' 
        KeepmonitoraliveafterTurnONbox.AutoSize = True
        KeepmonitoraliveafterTurnONbox.BackColor = Color.Transparent
        KeepmonitoraliveafterTurnONbox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        KeepmonitoraliveafterTurnONbox.ForeColor = Color.DarkKhaki
        KeepmonitoraliveafterTurnONbox.Location = New Point(1, 191)
        KeepmonitoraliveafterTurnONbox.Margin = New Padding(1)
        KeepmonitoraliveafterTurnONbox.Name = "KeepmonitoraliveafterTurnONbox"
        KeepmonitoraliveafterTurnONbox.Size = New Size(WM_NCLBUTTONDOWN, 17)
        KeepmonitoraliveafterTurnONbox.TabIndex = 46
        KeepmonitoraliveafterTurnONbox.Text = "Keep Monitor Always Awake"
        KeepmonitoraliveafterTurnONbox.UseVisualStyleBackColor = False
        ' 
        ' blogbtn
        ' 
        blogbtn.BackColor = Color.Black
        blogbtn.BackgroundImage = My.Resources.blog
        blogbtn.BackgroundImageLayout = ImageLayout.Center
        blogbtn.FlatAppearance.BorderSize = 0
        blogbtn.FlatStyle = FlatStyle.Popup
        blogbtn.Location = New Point(935, 345)
        blogbtn.Name = "blogbtn"
        blogbtn.Size = New Size(51, 39)
        blogbtn.TabIndex = 91
        blogbtn.Text = "BLOG"
        blogbtn.TextAlign = ContentAlignment.BottomCenter
        blogbtn.TextImageRelation = TextImageRelation.TextAboveImage
        blogbtn.UseVisualStyleBackColor = False
        ' 
        ' CompatibilityModeCheckbox
        ' 
        CompatibilityModeCheckbox.AutoSize = True
        CompatibilityModeCheckbox.BackColor = Color.Transparent
        CompatibilityModeCheckbox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        CompatibilityModeCheckbox.ForeColor = Color.DarkKhaki
        CompatibilityModeCheckbox.Location = New Point(838, 212)
        CompatibilityModeCheckbox.Margin = New Padding(1)
        CompatibilityModeCheckbox.Name = "CompatibilityModeCheckbox"
        CompatibilityModeCheckbox.Size = New Size(114, 17)
        CompatibilityModeCheckbox.TabIndex = 66
        CompatibilityModeCheckbox.Text = "Compatibility Mode"
        CompatibilityModeCheckbox.UseVisualStyleBackColor = False
        ' 
        ' chkEnableWakeUp
        ' 
        chkEnableWakeUp.AutoSize = True
        chkEnableWakeUp.BackColor = Color.Transparent
        chkEnableWakeUp.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkEnableWakeUp.ForeColor = Color.DarkKhaki
        chkEnableWakeUp.Location = New Point(838, 182)
        chkEnableWakeUp.Margin = New Padding(1)
        chkEnableWakeUp.Name = "chkEnableWakeUp"
        chkEnableWakeUp.Size = New Size(150, 17)
        chkEnableWakeUp.TabIndex = 69
        chkEnableWakeUp.Text = "WakeUp from Suspension"
        chkEnableWakeUp.UseVisualStyleBackColor = False
        ' 
        ' FlowLayoutPanel4
        ' 
        FlowLayoutPanel4.BackColor = Color.Transparent
        FlowLayoutPanel4.Controls.Add(instagramlink2)
        FlowLayoutPanel4.Controls.Add(Twitterlink2)
        FlowLayoutPanel4.Controls.Add(facebooklink2)
        FlowLayoutPanel4.Location = New Point(676, 434)
        FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        FlowLayoutPanel4.Size = New Size(126, 39)
        FlowLayoutPanel4.TabIndex = 67
        ' 
        ' instagramlink2
        ' 
        instagramlink2.BackColor = SystemColors.ActiveCaptionText
        instagramlink2.BackgroundImage = My.Resources.insta
        instagramlink2.BackgroundImageLayout = ImageLayout.Stretch
        instagramlink2.FlatStyle = FlatStyle.Flat
        instagramlink2.ForeColor = Color.Black
        instagramlink2.Location = New Point(3, 3)
        instagramlink2.Name = "instagramlink2"
        instagramlink2.Size = New Size(32, 31)
        instagramlink2.TabIndex = 51
        instagramlink2.UseVisualStyleBackColor = False
        ' 
        ' Twitterlink2
        ' 
        Twitterlink2.BackColor = SystemColors.ActiveCaptionText
        Twitterlink2.BackgroundImage = My.Resources.twitter
        Twitterlink2.BackgroundImageLayout = ImageLayout.Stretch
        Twitterlink2.FlatStyle = FlatStyle.Flat
        Twitterlink2.ForeColor = Color.Black
        Twitterlink2.Location = New Point(41, 3)
        Twitterlink2.Name = "Twitterlink2"
        Twitterlink2.Size = New Size(32, 31)
        Twitterlink2.TabIndex = 52
        Twitterlink2.UseVisualStyleBackColor = False
        ' 
        ' facebooklink2
        ' 
        facebooklink2.BackColor = Color.Black
        facebooklink2.BackgroundImage = My.Resources.facebook
        facebooklink2.BackgroundImageLayout = ImageLayout.Stretch
        facebooklink2.FlatStyle = FlatStyle.Flat
        facebooklink2.ForeColor = Color.Black
        facebooklink2.Location = New Point(79, 3)
        facebooklink2.Name = "facebooklink2"
        facebooklink2.Size = New Size(32, 31)
        facebooklink2.TabIndex = 53
        facebooklink2.UseVisualStyleBackColor = False
        ' 
        ' Label23
        ' 
        Label23.AutoSize = True
        Label23.BackColor = Color.Transparent
        Label23.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Label23.ForeColor = Color.Red
        Label23.Location = New Point(1219, 442)
        Label23.Name = "Label23"
        Label23.Size = New Size(130, 13)
        Label23.TabIndex = 61
        Label23.Text = "Admin rights required:"
        ' 
        ' awakecomputerbeforeturnonbox
        ' 
        awakecomputerbeforeturnonbox.AutoSize = True
        awakecomputerbeforeturnonbox.BackColor = Color.Transparent
        awakecomputerbeforeturnonbox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        awakecomputerbeforeturnonbox.ForeColor = Color.DarkKhaki
        awakecomputerbeforeturnonbox.Location = New Point(1216, 459)
        awakecomputerbeforeturnonbox.Name = "awakecomputerbeforeturnonbox"
        awakecomputerbeforeturnonbox.Size = New Size(183, 17)
        awakecomputerbeforeturnonbox.TabIndex = 60
        awakecomputerbeforeturnonbox.Text = "Awake computer before Turn ON"
        awakecomputerbeforeturnonbox.UseVisualStyleBackColor = False
        ' 
        ' saveconfig2btn
        ' 
        saveconfig2btn.AutoSize = True
        saveconfig2btn.BackColor = Color.Transparent
        saveconfig2btn.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        saveconfig2btn.Location = New Point(835, 78)
        saveconfig2btn.Name = "saveconfig2btn"
        saveconfig2btn.Size = New Size(76, 13)
        saveconfig2btn.TabIndex = 46
        saveconfig2btn.Text = "Save Config"
        saveconfig2btn.Visible = False
        ' 
        ' Accountype_label
        ' 
        Accountype_label.AutoSize = True
        Accountype_label.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Accountype_label.ForeColor = Color.Red
        Accountype_label.Location = New Point(1182, 55)
        Accountype_label.Name = "Accountype_label"
        Accountype_label.Size = New Size(108, 13)
        Accountype_label.TabIndex = 56
        Accountype_label.Text = "Accountype_label"
        ' 
        ' Getversionbox
        ' 
        Getversionbox.Location = New Point(1745, 190)
        Getversionbox.Multiline = True
        Getversionbox.Name = "Getversionbox"
        Getversionbox.Size = New Size(101, 23)
        Getversionbox.TabIndex = 58
        ' 
        ' accountypechange_btn
        ' 
        accountypechange_btn.AutoSize = True
        accountypechange_btn.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        accountypechange_btn.ForeColor = Color.Red
        accountypechange_btn.Location = New Point(1194, 243)
        accountypechange_btn.Name = "accountypechange_btn"
        accountypechange_btn.Size = New Size(120, 13)
        accountypechange_btn.TabIndex = 62
        accountypechange_btn.Text = "Accountype change"
        ' 
        ' Versaoupdaterlabel
        ' 
        Versaoupdaterlabel.AutoSize = True
        Versaoupdaterlabel.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Versaoupdaterlabel.ForeColor = Color.Red
        Versaoupdaterlabel.Location = New Point(1179, 37)
        Versaoupdaterlabel.Name = "Versaoupdaterlabel"
        Versaoupdaterlabel.Size = New Size(41, 13)
        Versaoupdaterlabel.TabIndex = 52
        Versaoupdaterlabel.Text = "U0.02"
        ' 
        ' Label14
        ' 
        Label14.AutoSize = True
        Label14.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Label14.ForeColor = Color.Red
        Label14.Location = New Point(1114, 37)
        Label14.Name = "Label14"
        Label14.Size = New Size(56, 13)
        Label14.TabIndex = 54
        Label14.Text = "Updater:"
        ' 
        ' Label12
        ' 
        Label12.AutoSize = True
        Label12.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Label12.ForeColor = Color.Red
        Label12.Location = New Point(1081, 55)
        Label12.Name = "Label12"
        Label12.Size = New Size(90, 13)
        Label12.TabIndex = 55
        Label12.Text = "Account Type:"
        ' 
        ' LinksutilitiesfreeGroupBox
        ' 
        LinksutilitiesfreeGroupBox.Controls.Add(Version2)
        LinksutilitiesfreeGroupBox.Controls.Add(Label40)
        LinksutilitiesfreeGroupBox.Controls.Add(Label15)
        LinksutilitiesfreeGroupBox.Controls.Add(registerkey1txt)
        LinksutilitiesfreeGroupBox.Controls.Add(Premium_version_sample_pic2_btn)
        LinksutilitiesfreeGroupBox.Controls.Add(TextBox1)
        LinksutilitiesfreeGroupBox.Controls.Add(Referals_btn)
        LinksutilitiesfreeGroupBox.Controls.Add(FlowLayoutPanel2)
        LinksutilitiesfreeGroupBox.Controls.Add(Helpbtn2)
        LinksutilitiesfreeGroupBox.Controls.Add(Get_Premium_btn)
        LinksutilitiesfreeGroupBox.Controls.Add(Get_Premium_btn2)
        LinksutilitiesfreeGroupBox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LinksutilitiesfreeGroupBox.ForeColor = Color.DarkKhaki
        LinksutilitiesfreeGroupBox.Location = New Point(344, 651)
        LinksutilitiesfreeGroupBox.Name = "LinksutilitiesfreeGroupBox"
        LinksutilitiesfreeGroupBox.Size = New Size(509, 367)
        LinksutilitiesfreeGroupBox.TabIndex = 53
        LinksutilitiesfreeGroupBox.TabStop = False
        LinksutilitiesfreeGroupBox.Text = "Links and Utilities:"
        ' 
        ' Version2
        ' 
        Version2.AutoSize = True
        Version2.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Version2.ForeColor = Color.DarkKhaki
        Version2.Location = New Point(107, 348)
        Version2.Name = "Version2"
        Version2.Size = New Size(40, 13)
        Version2.TabIndex = 87
        Version2.Text = "V1.35"
        ' 
        ' Label40
        ' 
        Label40.AutoSize = True
        Label40.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Label40.ForeColor = Color.DarkKhaki
        Label40.Location = New Point(12, 348)
        Label40.Name = "Label40"
        Label40.Size = New Size(98, 13)
        Label40.TabIndex = 88
        Label40.Text = "Current Version:"
        ' 
        ' Label15
        ' 
        Label15.AutoSize = True
        Label15.BackColor = Color.Transparent
        Label15.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label15.ForeColor = Color.DarkKhaki
        Label15.Location = New Point(211, 12)
        Label15.Name = "Label15"
        Label15.Size = New Size(89, 13)
        Label15.TabIndex = 86
        Label15.Text = "Neverawayteams"
        ' 
        ' registerkey1txt
        ' 
        registerkey1txt.BackColor = SystemColors.InactiveCaptionText
        registerkey1txt.BorderStyle = BorderStyle.FixedSingle
        registerkey1txt.ForeColor = Color.DarkKhaki
        registerkey1txt.Location = New Point(212, 28)
        registerkey1txt.Name = "registerkey1txt"
        registerkey1txt.ReadOnly = True
        registerkey1txt.Size = New Size(291, 272)
        registerkey1txt.TabIndex = 86
        registerkey1txt.Text = ""
        ' 
        ' Premium_version_sample_pic2_btn
        ' 
        Premium_version_sample_pic2_btn.BackColor = Color.Transparent
        Premium_version_sample_pic2_btn.BackgroundImage = My.Resources.Premium_version_sample_pic2_btn
        Premium_version_sample_pic2_btn.BackgroundImageLayout = ImageLayout.Stretch
        Premium_version_sample_pic2_btn.InitialImage = My.Resources.Premium_version_sample_pic_btn
        Premium_version_sample_pic2_btn.Location = New Point(12, 58)
        Premium_version_sample_pic2_btn.Name = "Premium_version_sample_pic2_btn"
        Premium_version_sample_pic2_btn.Size = New Size(185, 278)
        Premium_version_sample_pic2_btn.TabIndex = 86
        Premium_version_sample_pic2_btn.TabStop = False
        ' 
        ' TextBox1
        ' 
        TextBox1.BackColor = SystemColors.ActiveCaptionText
        TextBox1.BorderStyle = BorderStyle.FixedSingle
        TextBox1.Font = New Font("Microsoft Sans Serif", 7F)
        TextBox1.ForeColor = Color.DarkKhaki
        TextBox1.Location = New Point(275, 306)
        TextBox1.Multiline = True
        TextBox1.Name = "TextBox1"
        TextBox1.ReadOnly = True
        TextBox1.Size = New Size(190, 16)
        TextBox1.TabIndex = 65
        TextBox1.Text = "Contact: helpdesk@support.example"
        ' 
        ' FlowLayoutPanel2
        ' 
        FlowLayoutPanel2.BackColor = Color.Transparent
        FlowLayoutPanel2.Controls.Add(instagramlink)
        FlowLayoutPanel2.Controls.Add(Twitterlink)
        FlowLayoutPanel2.Controls.Add(facebooklink)
        FlowLayoutPanel2.Location = New Point(305, 325)
        FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        FlowLayoutPanel2.Size = New Size(119, 39)
        FlowLayoutPanel2.TabIndex = 68
        ' 
        ' instagramlink
        ' 
        instagramlink.BackColor = SystemColors.ActiveCaptionText
        instagramlink.BackgroundImage = My.Resources.insta
        instagramlink.BackgroundImageLayout = ImageLayout.Stretch
        instagramlink.FlatStyle = FlatStyle.Flat
        instagramlink.ForeColor = Color.Black
        instagramlink.Location = New Point(3, 3)
        instagramlink.Name = "instagramlink"
        instagramlink.Size = New Size(32, 31)
        instagramlink.TabIndex = 59
        instagramlink.UseVisualStyleBackColor = False
        ' 
        ' Twitterlink
        ' 
        Twitterlink.BackColor = SystemColors.ActiveCaptionText
        Twitterlink.BackgroundImage = My.Resources.twitter
        Twitterlink.BackgroundImageLayout = ImageLayout.Stretch
        Twitterlink.FlatStyle = FlatStyle.Flat
        Twitterlink.ForeColor = Color.Black
        Twitterlink.Location = New Point(41, 3)
        Twitterlink.Name = "Twitterlink"
        Twitterlink.Size = New Size(32, 31)
        Twitterlink.TabIndex = 60
        Twitterlink.UseVisualStyleBackColor = False
        ' 
        ' facebooklink
        ' 
        facebooklink.BackColor = Color.Black
        facebooklink.BackgroundImage = My.Resources.facebook
        facebooklink.BackgroundImageLayout = ImageLayout.Stretch
        facebooklink.FlatStyle = FlatStyle.Flat
        facebooklink.ForeColor = Color.Black
        facebooklink.Location = New Point(79, 3)
        facebooklink.Name = "facebooklink"
        facebooklink.Size = New Size(32, 31)
        facebooklink.TabIndex = 61
        facebooklink.UseVisualStyleBackColor = False
        ' 
        ' Helpbtn2
        ' 
        Helpbtn2.AutoSize = True
        Helpbtn2.BackColor = Color.Transparent
        Helpbtn2.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Helpbtn2.Location = New Point(467, 348)
        Helpbtn2.Name = "Helpbtn2"
        Helpbtn2.Size = New Size(40, 13)
        Helpbtn2.TabIndex = 63
        Helpbtn2.Text = "About"
        ' 
        ' Get_Premium_btn
        ' 
        Get_Premium_btn.AutoSize = True
        Get_Premium_btn.BackColor = Color.Transparent
        Get_Premium_btn.Font = New Font("Microsoft Sans Serif", 8.25F)
        Get_Premium_btn.ForeColor = Color.DarkKhaki
        Get_Premium_btn.Location = New Point(50, 16)
        Get_Premium_btn.Name = "Get_Premium_btn"
        Get_Premium_btn.Size = New Size(100, 13)
        Get_Premium_btn.TabIndex = 62
        Get_Premium_btn.Text = "Get Premium Today"
        ' 
        ' Get_Premium_btn2
        ' 
        Get_Premium_btn2.BackColor = SystemColors.ActiveCaptionText
        Get_Premium_btn2.BackgroundImage = My.Resources.logotipo
        Get_Premium_btn2.BackgroundImageLayout = ImageLayout.Zoom
        Get_Premium_btn2.FlatAppearance.BorderSize = 0
        Get_Premium_btn2.FlatStyle = FlatStyle.Flat
        Get_Premium_btn2.Location = New Point(12, 16)
        Get_Premium_btn2.Name = "Get_Premium_btn2"
        Get_Premium_btn2.Size = New Size(39, 34)
        Get_Premium_btn2.TabIndex = 8
        Get_Premium_btn2.UseVisualStyleBackColor = False
        ' 
        ' Label24
        ' 
        Label24.AutoSize = True
        Label24.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Label24.ForeColor = Color.Red
        Label24.Location = New Point(1118, 69)
        Label24.Name = "Label24"
        Label24.Size = New Size(53, 13)
        Label24.TabIndex = 59
        Label24.Text = "NAT ID:"
        ' 
        ' registerkeytxt
        ' 
        registerkeytxt.AutoSize = True
        registerkeytxt.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        registerkeytxt.ForeColor = Color.Red
        registerkeytxt.Location = New Point(1180, 69)
        registerkeytxt.Name = "registerkeytxt"
        registerkeytxt.Size = New Size(77, 13)
        registerkeytxt.TabIndex = 60
        registerkeytxt.Text = "Lanvevio"
        ' 
        ' timecheckchanger
        ' 
        timecheckchanger.AutoSize = True
        timecheckchanger.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        timecheckchanger.ForeColor = Color.Red
        timecheckchanger.Location = New Point(1179, 217)
        timecheckchanger.Name = "timecheckchanger"
        timecheckchanger.Size = New Size(127, 13)
        timecheckchanger.TabIndex = 61
        timecheckchanger.Text = "Timecheck 10seg/4h"
        ' 
        ' trialonlydays
        ' 
        trialonlydays.AutoSize = True
        trialonlydays.BackColor = Color.Transparent
        trialonlydays.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        trialonlydays.ForeColor = Color.Red
        trialonlydays.Location = New Point(1180, 191)
        trialonlydays.Name = "trialonlydays"
        trialonlydays.Size = New Size(62, 13)
        trialonlydays.TabIndex = 65
        trialonlydays.Text = "Trial days"
        ' 
        ' Label29
        ' 
        Label29.AutoSize = True
        Label29.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Label29.ForeColor = Color.Red
        Label29.Location = New Point(1085, 83)
        Label29.Name = "Label29"
        Label29.Size = New Size(86, 13)
        Label29.TabIndex = 68
        Label29.Text = "Affiliate code:"
        ' 
        ' Label25
        ' 
        Label25.AutoSize = True
        Label25.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Label25.ForeColor = Color.Red
        Label25.Location = New Point(1077, 99)
        Label25.Name = "Label25"
        Label25.Size = New Size(93, 13)
        Label25.TabIndex = 66
        Label25.Text = "Affiliate Points:"
        ' 
        ' affiliate_code
        ' 
        affiliate_code.AutoSize = True
        affiliate_code.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        affiliate_code.ForeColor = Color.Red
        affiliate_code.Location = New Point(1182, 86)
        affiliate_code.Name = "affiliate_code"
        affiliate_code.Size = New Size(36, 13)
        affiliate_code.TabIndex = 69
        affiliate_code.Text = "Code"
        ' 
        ' affiliate_points
        ' 
        affiliate_points.AutoSize = True
        affiliate_points.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        affiliate_points.ForeColor = Color.Red
        affiliate_points.Location = New Point(1179, 101)
        affiliate_points.Name = "affiliate_points"
        affiliate_points.Size = New Size(42, 13)
        affiliate_points.TabIndex = 67
        affiliate_points.Text = "Points"
        ' 
        ' Label26
        ' 
        Label26.AutoSize = True
        Label26.BackColor = Color.Transparent
        Label26.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label26.ForeColor = Color.DarkKhaki
        Label26.Location = New Point(53, 21)
        Label26.Name = "Label26"
        Label26.Size = New Size(96, 13)
        Label26.TabIndex = 62
        Label26.Text = "Get Premium today"
        ' 
        ' Label31
        ' 
        Label31.AutoSize = True
        Label31.Font = New Font("Microsoft Sans Serif", 8F)
        Label31.ForeColor = Color.DarkKhaki
        Label31.Location = New Point(3, 66)
        Label31.Name = "Label31"
        Label31.Size = New Size(35, 13)
        Label31.TabIndex = 70
        Label31.Text = "Code:"
        ' 
        ' Affiliate_code_textbox
        ' 
        Affiliate_code_textbox.BackColor = SystemColors.InfoText
        Affiliate_code_textbox.BorderStyle = BorderStyle.None
        Affiliate_code_textbox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Affiliate_code_textbox.ForeColor = Color.DarkKhaki
        Affiliate_code_textbox.Location = New Point(42, 66)
        Affiliate_code_textbox.Multiline = True
        Affiliate_code_textbox.Name = "Affiliate_code_textbox"
        Affiliate_code_textbox.ReadOnly = True
        Affiliate_code_textbox.Size = New Size(106, 19)
        Affiliate_code_textbox.TabIndex = 63
        ' 
        ' Label32
        ' 
        Label32.AutoSize = True
        Label32.Font = New Font("Microsoft Sans Serif", 8F)
        Label32.ForeColor = Color.DarkKhaki
        Label32.Location = New Point(3, 83)
        Label32.Name = "Label32"
        Label32.Size = New Size(39, 13)
        Label32.TabIndex = 71
        Label32.Text = "Points:"
        ' 
        ' affiliate_points2
        ' 
        affiliate_points2.AutoSize = True
        affiliate_points2.Font = New Font("Microsoft Sans Serif", 8F)
        affiliate_points2.ForeColor = Color.DarkKhaki
        affiliate_points2.Location = New Point(48, 83)
        affiliate_points2.Name = "affiliate_points2"
        affiliate_points2.Size = New Size(39, 13)
        affiliate_points2.TabIndex = 72
        affiliate_points2.Text = "Points:"
        ' 
        ' GroupBox2
        ' 
        GroupBox2.Controls.Add(affiliate_points2)
        GroupBox2.Controls.Add(Label32)
        GroupBox2.Controls.Add(Affiliate_code_textbox)
        GroupBox2.Controls.Add(Label31)
        GroupBox2.Controls.Add(Label26)
        GroupBox2.Controls.Add(Button4)
        GroupBox2.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GroupBox2.ForeColor = Color.DarkKhaki
        GroupBox2.Location = New Point(1506, 24)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(154, 142)
        GroupBox2.TabIndex = 64
        GroupBox2.TabStop = False
        GroupBox2.Text = "Affiliate Program:"
        ' 
        ' Button4
        ' 
        Button4.BackColor = SystemColors.ActiveCaptionText
        Button4.BackgroundImage = My.Resources.logotipo
        Button4.BackgroundImageLayout = ImageLayout.Zoom
        Button4.FlatAppearance.BorderSize = 0
        Button4.FlatStyle = FlatStyle.Flat
        Button4.Location = New Point(6, 17)
        Button4.Name = "Button4"
        Button4.Size = New Size(47, 40)
        Button4.TabIndex = 8
        Button4.UseVisualStyleBackColor = False
        ' 
        ' Label33
        ' 
        Label33.AutoSize = True
        Label33.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Label33.ForeColor = Color.Red
        Label33.Location = New Point(1142, 116)
        Label33.Name = "Label33"
        Label33.Size = New Size(28, 13)
        Label33.TabIndex = 70
        Label33.Text = "OS:"
        ' 
        ' OS_label
        ' 
        OS_label.AutoSize = True
        OS_label.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        OS_label.ForeColor = Color.Red
        OS_label.Location = New Point(1179, 116)
        OS_label.Name = "OS_label"
        OS_label.Size = New Size(72, 13)
        OS_label.TabIndex = 71
        OS_label.Text = "OS_version"
        ' 
        ' Mainwebsite_label
        ' 
        Mainwebsite_label.AutoSize = True
        Mainwebsite_label.BackColor = Color.Black
        Mainwebsite_label.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Mainwebsite_label.ForeColor = Color.Red
        Mainwebsite_label.Location = New Point(1210, 318)
        Mainwebsite_label.Name = "Mainwebsite_label"
        Mainwebsite_label.Size = New Size(77, 13)
        Mainwebsite_label.TabIndex = 72
        Mainwebsite_label.Text = "Mainwebsite"
        ' 
        ' resultadoweb_label
        ' 
        resultadoweb_label.AutoSize = True
        resultadoweb_label.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        resultadoweb_label.ForeColor = Color.Red
        resultadoweb_label.Location = New Point(1210, 296)
        resultadoweb_label.Name = "resultadoweb_label"
        resultadoweb_label.Size = New Size(87, 13)
        resultadoweb_label.TabIndex = 73
        resultadoweb_label.Text = "Resultadoweb"
        ' 
        ' Label36
        ' 
        Label36.AutoSize = True
        Label36.Font = New Font("Microsoft Sans Serif", 7.5F)
        Label36.Location = New Point(1864, 287)
        Label36.Name = "Label36"
        Label36.Size = New Size(48, 13)
        Label36.TabIndex = 1
        Label36.Text = "Local IP:"
        ' 
        ' Button5
        ' 
        Button5.BackColor = SystemColors.ActiveCaptionText
        Button5.ForeColor = Color.DarkKhaki
        Button5.Location = New Point(1231, 269)
        Button5.Name = "Button5"
        Button5.Size = New Size(29, 22)
        Button5.TabIndex = 74
        Button5.Text = "PP"
        Button5.UseVisualStyleBackColor = False
        ' 
        ' tbLocalIP
        ' 
        tbLocalIP.AutoSize = True
        tbLocalIP.Font = New Font("Microsoft Sans Serif", 7.5F)
        tbLocalIP.Location = New Point(1938, 287)
        tbLocalIP.Name = "tbLocalIP"
        tbLocalIP.Size = New Size(48, 13)
        tbLocalIP.TabIndex = 14
        tbLocalIP.Text = "Local IP:"
        ' 
        ' Accountype_sub_label
        ' 
        Accountype_sub_label.AutoSize = True
        Accountype_sub_label.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Accountype_sub_label.ForeColor = Color.Red
        Accountype_sub_label.Location = New Point(1296, 55)
        Accountype_sub_label.Name = "Accountype_sub_label"
        Accountype_sub_label.Size = New Size(134, 13)
        Accountype_sub_label.TabIndex = 75
        Accountype_sub_label.Text = "accountype_sub_label"
        ' 
        ' Anotherlabel
        ' 
        Anotherlabel.AutoSize = True
        Anotherlabel.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Anotherlabel.ForeColor = Color.Red
        Anotherlabel.Location = New Point(1119, 129)
        Anotherlabel.Name = "Anotherlabel"
        Anotherlabel.Size = New Size(54, 13)
        Anotherlabel.TabIndex = 76
        Anotherlabel.Text = "Country:"
        ' 
        ' Country_label
        ' 
        Country_label.AutoSize = True
        Country_label.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Country_label.ForeColor = Color.Red
        Country_label.Location = New Point(1179, 129)
        Country_label.Name = "Country_label"
        Country_label.Size = New Size(50, 13)
        Country_label.TabIndex = 77
        Country_label.Text = "Country"
        ' 
        ' Label37
        ' 
        Label37.AutoSize = True
        Label37.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Label37.ForeColor = Color.Red
        Label37.Location = New Point(1143, 144)
        Label37.Name = "Label37"
        Label37.Size = New Size(32, 13)
        Label37.TabIndex = 78
        Label37.Text = "City:"
        ' 
        ' City_label
        ' 
        City_label.AutoSize = True
        City_label.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        City_label.ForeColor = Color.Red
        City_label.Location = New Point(1180, 144)
        City_label.Name = "City_label"
        City_label.Size = New Size(28, 13)
        City_label.TabIndex = 79
        City_label.Text = "City"
        ' 
        ' link_label
        ' 
        link_label.AutoSize = True
        link_label.BackColor = Color.Black
        link_label.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        link_label.ForeColor = Color.Red
        link_label.Location = New Point(1250, 351)
        link_label.Name = "link_label"
        link_label.Size = New Size(34, 13)
        link_label.TabIndex = 80
        link_label.Text = "linkk"
        ' 
        ' Country1
        ' 
        Country1.AutoSize = True
        Country1.Font = New Font("Microsoft Sans Serif", 7.5F)
        Country1.ForeColor = Color.DarkKhaki
        Country1.Location = New Point(1867, 289)
        Country1.Name = "Country1"
        Country1.Size = New Size(46, 13)
        Country1.TabIndex = 23
        Country1.Text = "Country:"
        ' 
        ' lbCountry
        ' 
        lbCountry.AutoSize = True
        lbCountry.Font = New Font("Microsoft Sans Serif", 7.5F)
        lbCountry.ForeColor = Color.DarkKhaki
        lbCountry.Location = New Point(1941, 289)
        lbCountry.Name = "lbCountry"
        lbCountry.Size = New Size(43, 13)
        lbCountry.TabIndex = 24
        lbCountry.Text = "Country"
        ' 
        ' Refreshnewsbtn
        ' 
        Refreshnewsbtn.AutoSize = True
        Refreshnewsbtn.BackColor = Color.Transparent
        Refreshnewsbtn.Font = New Font("Microsoft Sans Serif", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Refreshnewsbtn.ForeColor = Color.DarkKhaki
        Refreshnewsbtn.Location = New Point(1813, 291)
        Refreshnewsbtn.Name = "Refreshnewsbtn"
        Refreshnewsbtn.Size = New Size(34, 31)
        Refreshnewsbtn.TabIndex = 33
        Refreshnewsbtn.Text = "⟳"
        ' 
        ' Referralregister_label
        ' 
        Referralregister_label.AutoSize = True
        Referralregister_label.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Referralregister_label.ForeColor = Color.Red
        Referralregister_label.Location = New Point(1213, 501)
        Referralregister_label.Name = "Referralregister_label"
        Referralregister_label.Size = New Size(94, 13)
        Referralregister_label.TabIndex = 83
        Referralregister_label.Text = "Referralregister"
        ' 
        ' Checkupdatesbtn
        ' 
        Checkupdatesbtn.AutoSize = True
        Checkupdatesbtn.BackColor = Color.Transparent
        Checkupdatesbtn.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Checkupdatesbtn.ForeColor = Color.DarkKhaki
        Checkupdatesbtn.Location = New Point(1742, 512)
        Checkupdatesbtn.Name = "Checkupdatesbtn"
        Checkupdatesbtn.Size = New Size(94, 13)
        Checkupdatesbtn.TabIndex = 50
        Checkupdatesbtn.Text = "Check for updates"
        ' 
        ' Label16
        ' 
        Label16.AutoSize = True
        Label16.BackColor = Color.Transparent
        Label16.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Bold)
        Label16.ForeColor = Color.DarkKhaki
        Label16.Location = New Point(1007, 152)
        Label16.Name = "Label16"
        Label16.Size = New Size(65, 13)
        Label16.TabIndex = 52
        Label16.Text = "Shortcuts:"
        ' 
        ' tmrCountDown2
        ' 
        tmrCountDown2.Interval = 500
        ' 
        ' tmrCountDown3
        ' 
        tmrCountDown3.Interval = 500
        ' 
        ' Network_status_label
        ' 
        Network_status_label.AutoSize = True
        Network_status_label.BackColor = Color.Transparent
        Network_status_label.Font = New Font("Microsoft Sans Serif", 6.75F, FontStyle.Bold)
        Network_status_label.ForeColor = Color.Red
        Network_status_label.Location = New Point(1013, 348)
        Network_status_label.Name = "Network_status_label"
        Network_status_label.Size = New Size(84, 12)
        Network_status_label.TabIndex = 85
        Network_status_label.Text = "Network Status"
        ' 
        ' Statusgroupbox
        ' 
        Statusgroupbox.BackColor = SystemColors.ActiveCaptionText
        Statusgroupbox.Controls.Add(btnRight)
        Statusgroupbox.Controls.Add(btnLeft)
        Statusgroupbox.Controls.Add(appstatus)
        Statusgroupbox.Controls.Add(Label39)
        Statusgroupbox.Controls.Add(timelefttolabel)
        Statusgroupbox.Controls.Add(timelefttolabel2)
        Statusgroupbox.Controls.Add(lastoperationlbl)
        Statusgroupbox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Statusgroupbox.ForeColor = Color.DarkKhaki
        Statusgroupbox.Location = New Point(920, 705)
        Statusgroupbox.Name = "Statusgroupbox"
        Statusgroupbox.Size = New Size(200, 86)
        Statusgroupbox.TabIndex = 13
        Statusgroupbox.TabStop = False
        Statusgroupbox.Text = "Status"
        ' 
        ' btnRight
        ' 
        btnRight.AutoSize = True
        btnRight.BackColor = Color.Transparent
        btnRight.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        btnRight.Location = New Point(184, 68)
        btnRight.Name = "btnRight"
        btnRight.Size = New Size(15, 15)
        btnRight.TabIndex = 37
        btnRight.Text = ">"
        ' 
        ' btnLeft
        ' 
        btnLeft.AutoSize = True
        btnLeft.BackColor = Color.Transparent
        btnLeft.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        btnLeft.Location = New Point(171, 68)
        btnLeft.Name = "btnLeft"
        btnLeft.Size = New Size(15, 15)
        btnLeft.TabIndex = 36
        btnLeft.Text = "<"
        ' 
        ' appstatus
        ' 
        appstatus.AutoSize = True
        appstatus.BackColor = Color.Transparent
        appstatus.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        appstatus.ForeColor = Color.GreenYellow
        appstatus.Location = New Point(111, 68)
        appstatus.Name = "appstatus"
        appstatus.Size = New Size(44, 15)
        appstatus.TabIndex = 32
        appstatus.Text = "Active"
        ' 
        ' Label39
        ' 
        Label39.AutoSize = True
        Label39.BackColor = Color.Transparent
        Label39.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label39.ForeColor = Color.DarkKhaki
        Label39.Location = New Point(6, 68)
        Label39.Name = "Label39"
        Label39.Size = New Size(109, 15)
        Label39.TabIndex = 35
        Label39.Text = "Operational Mode:"
        ' 
        ' timelefttolabel
        ' 
        timelefttolabel.AutoSize = True
        timelefttolabel.Font = New Font("Microsoft Sans Serif", 9F)
        timelefttolabel.Location = New Point(5, 13)
        timelefttolabel.Name = "timelefttolabel"
        timelefttolabel.Size = New Size(112, 15)
        timelefttolabel.TabIndex = 33
        timelefttolabel.Text = "Timeleft to opening"
        ' 
        ' timelefttolabel2
        ' 
        timelefttolabel2.AutoSize = True
        timelefttolabel2.Font = New Font("Microsoft Sans Serif", 9F)
        timelefttolabel2.Location = New Point(5, 27)
        timelefttolabel2.Name = "timelefttolabel2"
        timelefttolabel2.Size = New Size(106, 15)
        timelefttolabel2.TabIndex = 34
        timelefttolabel2.Text = "Timeleft to closing"
        ' 
        ' lastoperationlbl
        ' 
        lastoperationlbl.BackColor = SystemColors.ActiveCaptionText
        lastoperationlbl.BorderStyle = BorderStyle.None
        lastoperationlbl.Font = New Font("Microsoft Sans Serif", 9F)
        lastoperationlbl.ForeColor = Color.DarkKhaki
        lastoperationlbl.Location = New Point(9, 39)
        lastoperationlbl.Multiline = True
        lastoperationlbl.Name = "lastoperationlbl"
        lastoperationlbl.ReadOnly = True
        lastoperationlbl.Size = New Size(185, 41)
        lastoperationlbl.TabIndex = 66
        lastoperationlbl.Text = "Log : No operation done yet"
        ' 
        ' PCstatusgroupbox
        ' 
        PCstatusgroupbox.BackColor = SystemColors.ActiveCaptionText
        PCstatusgroupbox.Controls.Add(diskusage2)
        PCstatusgroupbox.Controls.Add(Diskusage)
        PCstatusgroupbox.Controls.Add(BatteryLevel)
        PCstatusgroupbox.Controls.Add(ramusage2)
        PCstatusgroupbox.Controls.Add(Label43)
        PCstatusgroupbox.Controls.Add(Cpusage2)
        PCstatusgroupbox.Controls.Add(Label46)
        PCstatusgroupbox.Controls.Add(btnRight3)
        PCstatusgroupbox.Controls.Add(btnLeft3)
        PCstatusgroupbox.Controls.Add(tbPublicIP2)
        PCstatusgroupbox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        PCstatusgroupbox.ForeColor = Color.DarkKhaki
        PCstatusgroupbox.Location = New Point(919, 799)
        PCstatusgroupbox.Name = "PCstatusgroupbox"
        PCstatusgroupbox.Size = New Size(200, 86)
        PCstatusgroupbox.TabIndex = 38
        PCstatusgroupbox.TabStop = False
        PCstatusgroupbox.Text = "PC status"
        ' 
        ' diskusage2
        ' 
        diskusage2.AutoSize = True
        diskusage2.BackColor = Color.Transparent
        diskusage2.Font = New Font("Microsoft Sans Serif", 9F)
        diskusage2.Location = New Point(118, 13)
        diskusage2.Name = "diskusage2"
        diskusage2.Size = New Size(18, 15)
        diskusage2.TabIndex = 44
        diskusage2.Text = "%"
        ' 
        ' Diskusage
        ' 
        Diskusage.AutoSize = True
        Diskusage.BackColor = Color.Transparent
        Diskusage.Font = New Font("Microsoft Sans Serif", 9F)
        Diskusage.Location = New Point(84, 13)
        Diskusage.Name = "Diskusage"
        Diskusage.Size = New Size(34, 15)
        Diskusage.TabIndex = 43
        Diskusage.Text = "Disk:"
        ' 
        ' BatteryLevel
        ' 
        BatteryLevel.AutoSize = True
        BatteryLevel.Font = New Font("Microsoft Sans Serif", 9F)
        BatteryLevel.Location = New Point(84, 27)
        BatteryLevel.Name = "BatteryLevel"
        BatteryLevel.Size = New Size(52, 15)
        BatteryLevel.TabIndex = 37
        BatteryLevel.Text = "Loading"
        ' 
        ' ramusage2
        ' 
        ramusage2.AutoSize = True
        ramusage2.BackColor = Color.Transparent
        ramusage2.Font = New Font("Microsoft Sans Serif", 9F)
        ramusage2.Location = New Point(41, 27)
        ramusage2.Name = "ramusage2"
        ramusage2.Size = New Size(18, 15)
        ramusage2.TabIndex = 42
        ramusage2.Text = "%"
        ' 
        ' Label43
        ' 
        Label43.AutoSize = True
        Label43.BackColor = Color.Transparent
        Label43.Font = New Font("Microsoft Sans Serif", 9F)
        Label43.Location = New Point(5, 27)
        Label43.Name = "Label43"
        Label43.Size = New Size(37, 15)
        Label43.TabIndex = 41
        Label43.Text = "RAM:"
        ' 
        ' Cpusage2
        ' 
        Cpusage2.AutoSize = True
        Cpusage2.BackColor = Color.Transparent
        Cpusage2.Font = New Font("Microsoft Sans Serif", 9F)
        Cpusage2.Location = New Point(41, 13)
        Cpusage2.Name = "Cpusage2"
        Cpusage2.Size = New Size(18, 15)
        Cpusage2.TabIndex = 40
        Cpusage2.Text = "%"
        ' 
        ' Label46
        ' 
        Label46.AutoSize = True
        Label46.BackColor = Color.Transparent
        Label46.Font = New Font("Microsoft Sans Serif", 9F)
        Label46.Location = New Point(5, 13)
        Label46.Name = "Label46"
        Label46.Size = New Size(35, 15)
        Label46.TabIndex = 39
        Label46.Text = "CPU:"
        ' 
        ' btnRight3
        ' 
        btnRight3.AutoSize = True
        btnRight3.BackColor = Color.Transparent
        btnRight3.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        btnRight3.Location = New Point(184, 68)
        btnRight3.Name = "btnRight3"
        btnRight3.Size = New Size(15, 15)
        btnRight3.TabIndex = 37
        btnRight3.Text = ">"
        ' 
        ' btnLeft3
        ' 
        btnLeft3.AutoSize = True
        btnLeft3.BackColor = Color.Transparent
        btnLeft3.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        btnLeft3.Location = New Point(171, 68)
        btnLeft3.Name = "btnLeft3"
        btnLeft3.Size = New Size(15, 15)
        btnLeft3.TabIndex = 36
        btnLeft3.Text = "<"
        ' 
        ' tbPublicIP2
        ' 
        tbPublicIP2.BackColor = Color.Transparent
        tbPublicIP2.Font = New Font("Microsoft Sans Serif", 9F)
        tbPublicIP2.Location = New Point(5, 44)
        tbPublicIP2.Name = "tbPublicIP2"
        tbPublicIP2.Size = New Size(189, 33)
        tbPublicIP2.TabIndex = 38
        tbPublicIP2.Text = "Public IP:"
        ' 
        ' Weathergroupbox
        ' 
        Weathergroupbox.BackColor = SystemColors.ActiveCaptionText
        Weathergroupbox.Controls.Add(tbCity2)
        Weathergroupbox.Controls.Add(lbNowDegree2)
        Weathergroupbox.Controls.Add(btnRight2)
        Weathergroupbox.Controls.Add(btnLeft2)
        Weathergroupbox.Controls.Add(Weatherdescription2)
        Weathergroupbox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Weathergroupbox.ForeColor = Color.DarkKhaki
        Weathergroupbox.Location = New Point(1145, 711)
        Weathergroupbox.Name = "Weathergroupbox"
        Weathergroupbox.Size = New Size(200, 86)
        Weathergroupbox.TabIndex = 43
        Weathergroupbox.TabStop = False
        Weathergroupbox.Text = "Weather Info"
        ' 
        ' tbCity2
        ' 
        tbCity2.AutoSize = True
        tbCity2.Font = New Font("Microsoft Sans Serif", 9F)
        tbCity2.Location = New Point(5, 13)
        tbCity2.Name = "tbCity2"
        tbCity2.Size = New Size(26, 15)
        tbCity2.TabIndex = 39
        tbCity2.Text = "City"
        ' 
        ' lbNowDegree2
        ' 
        lbNowDegree2.AutoSize = True
        lbNowDegree2.Font = New Font("Microsoft Sans Serif", 9F)
        lbNowDegree2.Location = New Point(5, 27)
        lbNowDegree2.Name = "lbNowDegree2"
        lbNowDegree2.Size = New Size(39, 15)
        lbNowDegree2.TabIndex = 37
        lbNowDegree2.Text = "Temp"
        ' 
        ' btnRight2
        ' 
        btnRight2.AutoSize = True
        btnRight2.BackColor = Color.Transparent
        btnRight2.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        btnRight2.Location = New Point(184, 68)
        btnRight2.Name = "btnRight2"
        btnRight2.Size = New Size(15, 15)
        btnRight2.TabIndex = 38
        btnRight2.Text = ">"
        ' 
        ' btnLeft2
        ' 
        btnLeft2.AutoSize = True
        btnLeft2.BackColor = Color.Transparent
        btnLeft2.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        btnLeft2.Location = New Point(171, 68)
        btnLeft2.Name = "btnLeft2"
        btnLeft2.Size = New Size(15, 15)
        btnLeft2.TabIndex = 36
        btnLeft2.Text = "<"
        ' 
        ' Weatherdescription2
        ' 
        Weatherdescription2.BackColor = Color.Transparent
        Weatherdescription2.Font = New Font("Microsoft Sans Serif", 9F)
        Weatherdescription2.Location = New Point(5, 44)
        Weatherdescription2.Name = "Weatherdescription2"
        Weatherdescription2.Size = New Size(189, 33)
        Weatherdescription2.TabIndex = 39
        Weatherdescription2.Text = "Loading..."
        ' 
        ' Newsgroupbox
        ' 
        Newsgroupbox.BackColor = SystemColors.ActiveCaptionText
        Newsgroupbox.Controls.Add(clickhereformore2)
        Newsgroupbox.Controls.Add(btnRight4)
        Newsgroupbox.Controls.Add(btnLeft4)
        Newsgroupbox.Controls.Add(latenews2)
        Newsgroupbox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Newsgroupbox.ForeColor = Color.DarkKhaki
        Newsgroupbox.Location = New Point(1146, 799)
        Newsgroupbox.Name = "Newsgroupbox"
        Newsgroupbox.Size = New Size(200, 86)
        Newsgroupbox.TabIndex = 44
        Newsgroupbox.TabStop = False
        Newsgroupbox.Text = "World news"
        ' 
        ' clickhereformore2
        ' 
        clickhereformore2.AutoSize = True
        clickhereformore2.Font = New Font("Microsoft Sans Serif", 7.5F)
        clickhereformore2.Location = New Point(6, 68)
        clickhereformore2.Name = "clickhereformore2"
        clickhereformore2.Size = New Size(96, 13)
        clickhereformore2.TabIndex = 23
        clickhereformore2.Text = "Click here for more!"
        ' 
        ' btnRight4
        ' 
        btnRight4.AutoSize = True
        btnRight4.BackColor = Color.Transparent
        btnRight4.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        btnRight4.Location = New Point(184, 68)
        btnRight4.Name = "btnRight4"
        btnRight4.Size = New Size(15, 15)
        btnRight4.TabIndex = 37
        btnRight4.Text = ">"
        ' 
        ' btnLeft4
        ' 
        btnLeft4.AutoSize = True
        btnLeft4.BackColor = Color.Transparent
        btnLeft4.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        btnLeft4.Location = New Point(171, 68)
        btnLeft4.Name = "btnLeft4"
        btnLeft4.Size = New Size(15, 15)
        btnLeft4.TabIndex = 36
        btnLeft4.Text = "<"
        ' 
        ' latenews2
        ' 
        latenews2.BackColor = Color.Transparent
        latenews2.Font = New Font("Microsoft Sans Serif", 9F)
        latenews2.Location = New Point(5, 13)
        latenews2.Name = "latenews2"
        latenews2.Size = New Size(189, 46)
        latenews2.TabIndex = 38
        latenews2.Text = "Loading..."
        ' 
        ' Powerinfogroupbox
        ' 
        Powerinfogroupbox.BackColor = SystemColors.ActiveCaptionText
        Powerinfogroupbox.Controls.Add(BatteryStatus)
        Powerinfogroupbox.Controls.Add(PowerLineStatus)
        Powerinfogroupbox.Controls.Add(Label42)
        Powerinfogroupbox.Controls.Add(Label44)
        Powerinfogroupbox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Powerinfogroupbox.ForeColor = Color.DarkKhaki
        Powerinfogroupbox.Location = New Point(920, 891)
        Powerinfogroupbox.Name = "Powerinfogroupbox"
        Powerinfogroupbox.Size = New Size(200, 86)
        Powerinfogroupbox.TabIndex = 44
        Powerinfogroupbox.TabStop = False
        Powerinfogroupbox.Text = "Power info"
        ' 
        ' BatteryStatus
        ' 
        BatteryStatus.AutoSize = True
        BatteryStatus.Font = New Font("Microsoft Sans Serif", 9F)
        BatteryStatus.Location = New Point(6, 21)
        BatteryStatus.Name = "BatteryStatus"
        BatteryStatus.Size = New Size(52, 15)
        BatteryStatus.TabIndex = 39
        BatteryStatus.Text = "Loading"
        ' 
        ' PowerLineStatus
        ' 
        PowerLineStatus.AutoSize = True
        PowerLineStatus.Font = New Font("Microsoft Sans Serif", 9F)
        PowerLineStatus.Location = New Point(6, 55)
        PowerLineStatus.Name = "PowerLineStatus"
        PowerLineStatus.Size = New Size(52, 15)
        PowerLineStatus.TabIndex = 38
        PowerLineStatus.Text = "Loading"
        ' 
        ' Label42
        ' 
        Label42.AutoSize = True
        Label42.BackColor = Color.Transparent
        Label42.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label42.Location = New Point(184, 68)
        Label42.Name = "Label42"
        Label42.Size = New Size(15, 15)
        Label42.TabIndex = 38
        Label42.Text = ">"
        ' 
        ' Label44
        ' 
        Label44.AutoSize = True
        Label44.BackColor = Color.Transparent
        Label44.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label44.Location = New Point(171, 68)
        Label44.Name = "Label44"
        Label44.Size = New Size(15, 15)
        Label44.TabIndex = 36
        Label44.Text = "<"
        ' 
        ' Temperatureinfogroupbox
        ' 
        Temperatureinfogroupbox.BackColor = SystemColors.ActiveCaptionText
        Temperatureinfogroupbox.Controls.Add(FanSpeed)
        Temperatureinfogroupbox.Controls.Add(CPUTemperature)
        Temperatureinfogroupbox.Controls.Add(MainboardTemperature)
        Temperatureinfogroupbox.Controls.Add(GPUTemperature)
        Temperatureinfogroupbox.Controls.Add(Label45)
        Temperatureinfogroupbox.Controls.Add(Label47)
        Temperatureinfogroupbox.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Temperatureinfogroupbox.ForeColor = Color.DarkKhaki
        Temperatureinfogroupbox.Location = New Point(1145, 890)
        Temperatureinfogroupbox.Name = "Temperatureinfogroupbox"
        Temperatureinfogroupbox.Size = New Size(200, 86)
        Temperatureinfogroupbox.TabIndex = 45
        Temperatureinfogroupbox.TabStop = False
        Temperatureinfogroupbox.Text = "Temperature info"
        ' 
        ' FanSpeed
        ' 
        FanSpeed.AutoSize = True
        FanSpeed.Font = New Font("Microsoft Sans Serif", 9F)
        FanSpeed.Location = New Point(97, 16)
        FanSpeed.Name = "FanSpeed"
        FanSpeed.Size = New Size(52, 15)
        FanSpeed.TabIndex = 40
        FanSpeed.Text = "Loading"
        ' 
        ' CPUTemperature
        ' 
        CPUTemperature.AutoSize = True
        CPUTemperature.Font = New Font("Microsoft Sans Serif", 9F)
        CPUTemperature.Location = New Point(6, 16)
        CPUTemperature.Name = "CPUTemperature"
        CPUTemperature.Size = New Size(52, 15)
        CPUTemperature.TabIndex = 39
        CPUTemperature.Text = "Loading"
        ' 
        ' MainboardTemperature
        ' 
        MainboardTemperature.AutoSize = True
        MainboardTemperature.Font = New Font("Microsoft Sans Serif", 9F)
        MainboardTemperature.Location = New Point(6, 55)
        MainboardTemperature.Name = "MainboardTemperature"
        MainboardTemperature.Size = New Size(52, 15)
        MainboardTemperature.TabIndex = 38
        MainboardTemperature.Text = "Loading"
        ' 
        ' GPUTemperature
        ' 
        GPUTemperature.AutoSize = True
        GPUTemperature.Font = New Font("Microsoft Sans Serif", 9F)
        GPUTemperature.Location = New Point(6, 36)
        GPUTemperature.Name = "GPUTemperature"
        GPUTemperature.Size = New Size(52, 15)
        GPUTemperature.TabIndex = 37
        GPUTemperature.Text = "Loading"
        ' 
        ' Label45
        ' 
        Label45.AutoSize = True
        Label45.BackColor = Color.Transparent
        Label45.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label45.Location = New Point(184, 68)
        Label45.Name = "Label45"
        Label45.Size = New Size(15, 15)
        Label45.TabIndex = 38
        Label45.Text = ">"
        ' 
        ' Label47
        ' 
        Label47.AutoSize = True
        Label47.BackColor = Color.Transparent
        Label47.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label47.Location = New Point(171, 68)
        Label47.Name = "Label47"
        Label47.Size = New Size(15, 15)
        Label47.TabIndex = 36
        Label47.Text = "<"
        ' 
        ' CheckBox1
        ' 
        CheckBox1.AutoSize = True
        CheckBox1.BackColor = Color.Transparent
        CheckBox1.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        CheckBox1.ForeColor = Color.DarkKhaki
        CheckBox1.Location = New Point(1212, 533)
        CheckBox1.Margin = New Padding(1)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New Size(127, 17)
        CheckBox1.TabIndex = 68
        CheckBox1.Text = "Disable Auto updates"
        CheckBox1.UseVisualStyleBackColor = False
        ' 
        ' Premium_version_sample_pic_btn
        ' 
        Premium_version_sample_pic_btn.BackColor = Color.Transparent
        Premium_version_sample_pic_btn.BackgroundImage = My.Resources.Premium_version_sample_pic_btn
        Premium_version_sample_pic_btn.BackgroundImageLayout = ImageLayout.Stretch
        Premium_version_sample_pic_btn.InitialImage = My.Resources.Premium_version_sample_pic_btn
        Premium_version_sample_pic_btn.Location = New Point(1746, 565)
        Premium_version_sample_pic_btn.Name = "Premium_version_sample_pic_btn"
        Premium_version_sample_pic_btn.Size = New Size(200, 213)
        Premium_version_sample_pic_btn.TabIndex = 57
        Premium_version_sample_pic_btn.TabStop = False
        ' 
        ' TextBox2
        ' 
        TextBox2.BackColor = SystemColors.ActiveCaptionText
        TextBox2.BorderStyle = BorderStyle.FixedSingle
        TextBox2.Font = New Font("Microsoft Sans Serif", 7F)
        TextBox2.ForeColor = Color.DarkKhaki
        TextBox2.Location = New Point(816, 80)
        TextBox2.Multiline = True
        TextBox2.Name = "TextBox2"
        TextBox2.ReadOnly = True
        TextBox2.Size = New Size(190, 16)
        TextBox2.TabIndex = 89
        TextBox2.Text = "Contact: helpdesk@support.example"
        ' 
        ' Helper
        ' 
        AutoScaleMode = AutoScaleMode.None
        BackColor = SystemColors.ActiveCaptionText
        ClientSize = New Size(207, 67)
        ContextMenuStrip = ContextMenuStrip1
        Controls.Add(TextBox2)
        Controls.Add(inmeetingskype)
        Controls.Add(UseSkypeBox)
        Controls.Add(LinksutilitiespremiumGroupBox)
        Controls.Add(Button6)
        Controls.Add(Temperatureinfogroupbox)
        Controls.Add(CompatibilityModeCheckbox)
        Controls.Add(Powerinfogroupbox)
        Controls.Add(Newsgroupbox)
        Controls.Add(Weathergroupbox)
        Controls.Add(blogbtn)
        Controls.Add(PCstatusgroupbox)
        Controls.Add(Statusgroupbox)
        Controls.Add(FlowLayoutPanel4)
        Controls.Add(chkEnableWakeUp)
        Controls.Add(Network_status_label)
        Controls.Add(saveconfig2btn)
        Controls.Add(Referralregister_label)
        Controls.Add(CheckBox1)
        Controls.Add(OnTop)
        Controls.Add(email_activated_label)
        Controls.Add(TextBox3)
        Controls.Add(Label23)
        Controls.Add(Label20)
        Controls.Add(awakecomputerbeforeturnonbox)
        Controls.Add(Refreshnewsbtn)
        Controls.Add(Label16)
        Controls.Add(Label27)
        Controls.Add(Checkupdatesbtn)
        Controls.Add(lbCountry)
        Controls.Add(Refreshmeteobtn)
        Controls.Add(Country1)
        Controls.Add(Label28)
        Controls.Add(link_label)
        Controls.Add(City_label)
        Controls.Add(Label37)
        Controls.Add(Country_label)
        Controls.Add(Anotherlabel)
        Controls.Add(Accountype_sub_label)
        Controls.Add(tbLocalIP)
        Controls.Add(Button5)
        Controls.Add(Label36)
        Controls.Add(resultadoweb_label)
        Controls.Add(Mainwebsite_label)
        Controls.Add(OS_label)
        Controls.Add(Label33)
        Controls.Add(GroupBox2)
        Controls.Add(affiliate_points)
        Controls.Add(affiliate_code)
        Controls.Add(Label25)
        Controls.Add(Label29)
        Controls.Add(Button3)
        Controls.Add(trialonlydays)
        Controls.Add(accountypechange_btn)
        Controls.Add(timecheckchanger)
        Controls.Add(registerkeytxt)
        Controls.Add(Label24)
        Controls.Add(Humidity)
        Controls.Add(Getversionbox)
        Controls.Add(Premium_version_sample_pic_btn)
        Controls.Add(Button1)
        Controls.Add(LinksutilitiesfreeGroupBox)
        Controls.Add(Label17)
        Controls.Add(Accountype_label)
        Controls.Add(Label12)
        Controls.Add(Label14)
        Controls.Add(Versaoupdaterlabel)
        Controls.Add(GroupBox5)
        Controls.Add(Label22)
        Controls.Add(Infobox)
        Controls.Add(RichTextBox1)
        Controls.Add(Premiumclients)
        Controls.Add(gethwid)
        Controls.Add(scheduleGroupBox)
        Controls.Add(Blocktimergroupbox)
        Controls.Add(ToolStripStatusLabel1)
        Controls.Add(LINKS)
        Controls.Add(GroupBox1)
        FormBorderStyle = FormBorderStyle.None
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        MaximizeBox = False
        MinimizeBox = False
        Name = "Helper"
        Opacity = 0.8R
        Text = "Helper"
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        ContextMenuStrip1.ResumeLayout(False)
        Blocktimergroupbox.ResumeLayout(False)
        Blocktimergroupbox.PerformLayout()
        DirectCast(MinutesNumericUpDown1, ISupportInitialize).EndInit()
        DirectCast(HoursNumericUpDown1, ISupportInitialize).EndInit()
        Programtousebox.ResumeLayout(False)
        Programtousebox.PerformLayout()
        FlowLayoutPanel5.ResumeLayout(False)
        FlowLayoutPanel5.PerformLayout()
        scheduleGroupBox.ResumeLayout(False)
        scheduleGroupBox.PerformLayout()
        GroupBox5.ResumeLayout(False)
        GroupBoxweather.ResumeLayout(False)
        GroupBoxweather.PerformLayout()
        GroupBoxIP.ResumeLayout(False)
        GroupBoxIP.PerformLayout()
        Infobox.ResumeLayout(False)
        Infobox.PerformLayout()
        Groupboxnews.ResumeLayout(False)
        Groupboxnews.PerformLayout()
        LinksutilitiespremiumGroupBox.ResumeLayout(False)
        LinksutilitiespremiumGroupBox.PerformLayout()
        FlowLayoutPanel3.ResumeLayout(False)
        Generalsettingsflow.ResumeLayout(False)
        Generalsettingsflow.PerformLayout()
        FlowLayoutPanel4.ResumeLayout(False)
        LinksutilitiesfreeGroupBox.ResumeLayout(False)
        LinksutilitiesfreeGroupBox.PerformLayout()
        DirectCast(Premium_version_sample_pic2_btn, ISupportInitialize).EndInit()
        FlowLayoutPanel2.ResumeLayout(False)
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        Statusgroupbox.ResumeLayout(False)
        Statusgroupbox.PerformLayout()
        PCstatusgroupbox.ResumeLayout(False)
        PCstatusgroupbox.PerformLayout()
        Weathergroupbox.ResumeLayout(False)
        Weathergroupbox.PerformLayout()
        Newsgroupbox.ResumeLayout(False)
        Newsgroupbox.PerformLayout()
        Powerinfogroupbox.ResumeLayout(False)
        Powerinfogroupbox.PerformLayout()
        Temperatureinfogroupbox.ResumeLayout(False)
        Temperatureinfogroupbox.PerformLayout()
        DirectCast(Premium_version_sample_pic_btn, ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

#End Region

End Class
