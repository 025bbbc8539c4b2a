' Keeps the PC from going idle, starts and closes the ticked meeting programs at scheduled times
' on ticked week days, and shows account, system, place, weather and news information in one
' window. The constructor loads the saved settings and then starts the timers. The one-second
' schedule timer drives KeepActive and the Turn On / Turn Off actions, while slower timers refresh
' the account, the connection status, the countdown labels and the info hub. Account state comes
' from a key=value answer of the account server, keyed by a SHA-512 machine ID, and is held in
' labels that UpdateInterface, the Premium gate and the popups read. Side panels sit outside the
' visible area; ShowPanel moves them in and ParkPanels moves them back, and both resize the
' window. Every action and error goes through WriteLog to the debug box and a log file in the
' application's data folder.
#Disable Warning BC40000 ' Type or member is obsolete
Imports System.ComponentModel
Imports System.Management
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Helper
    Inherits Form
    ''' <summary>
    ''' This declaration passes a single INPUT by reference, so nInputs must stay 1, and cbSize must
    ''' be Marshal.SizeOf of that structure, as KeepActive passes it.
    ''' </summary>
    Private Declare Function SendInput Lib "user32.dll" (ByVal nInputs As Integer, ByRef pInputs As INPUT_TYPE, ByVal cbSize As Integer) As Integer
    ''' <summary>
    ''' Machine ID cached by Get_HWID and sent as the id of every account request; AskServer
    ''' computes it on demand while it is still Nothing.
    ''' </summary>
    Public _hwid As String
    ReadOnly appData As String
    ReadOnly exePath As String
    ReadOnly teamspath As String
    ReadOnly skypepath As String
    ReadOnly zoompath As String
    ReadOnly systemtime As String
    ''' <summary>
    ''' Index into HubPanels of the info-hub panel shown below the info box; it is kept between
    ''' openings, so Infbtn reopens the last panel viewed.
    ''' </summary>
    Private currentDisplayIndex As Integer
    Private isFirstClick As Boolean
    ReadOnly resultadoweb As String
    Private targetLocation As Point
    Private Newteamspath As String
    Public token As Object
    Dim begintime As String
    Dim endtime As String
    Dim Tester As Boolean
    Dim meeting As Boolean
    Private chocochicho As Boolean

    Const INPUT_MOUSE As Integer = 0
    <DllImport("user32.dll", EntryPoint:="mouse_event")>
    Private Shared Sub Mouse_event(ByVal dwFlags As UInt32, ByVal dx As Int32, ByVal dy As Int32, ByVal dwData As UInt32, ByVal dwExtraInfo As Int32)
    End Sub
    <DllImport("user32.dll", EntryPoint:="SetCursorPos", SetLastError:=True)>
    Private Shared Function SetCursorPos(ByVal x As Int32, ByVal y As Int32) As Boolean
    End Function
    <DllImport("user32.dll", EntryPoint:="GetCursorPos")>
    Private Shared Function GetCursorPos(ByRef lpPoint As Point) As Boolean
    End Function
    <DllImport("kernel32.dll")>
    Private Shared Function GetTickCount() As UInt32
    End Function
    Public Const MOUSEEVENTF_MOVE As Integer = &H1
    ''' <summary>
    ''' Source of the minute offsets that RecalculationTimer adds to the picker times.
    ''' </summary>
    Private rand As Random
    Private previousPos As Point
    Public Const WM_NCLBUTTONDOWN As Integer = &HA1
    Public Const HT_CAPTION As Integer = &H2

    Private lastUptime As TimeSpan
    Private currentUptime As TimeSpan
    Private lastWakeCheckTime As Date
    Private isTrackingConfigChanges As Boolean
    ''' <summary>
    ''' True while LoadConfig sets controls, so TurnPicker_ValueChanged does not offer a save for
    ''' values that came from the file.
    ''' </summary>
    Private isUpdatingTrackedConfig As Boolean
    Private savedTrackedConfigState As String

    Friend WithEvents Atimer As Timer
    Friend WithEvents Timer2 As Timer
    Private Const SystemExecutionState As Integer = &H10


    <DllImport("user32.dll")>
    Public Shared Function SendMessage(ByVal hWnd As IntPtr, Msg As Integer, wParam As Integer, lParam As Integer) As Integer
    End Function
    <DllImport("user32.dll")>
    Public Shared Function ReleaseCapture() As Boolean
    End Function

    Dim monitorTurnedOff As Boolean
    Dim currentState As EXECUTION_STATE
    Dim wakedup As Boolean

    Private ReadOnly daycheck As Object

    <DllImport("user32.dll")>
    Private Shared Function GetLastInputInfo(ByRef plii As LASTINPUTINFO) As Boolean
    End Function
    <DllImport("kernel32.dll")>
    Private Shared Function GetTickCount64() As ULong
    End Function

    Private Declare Auto Function SetThreadExecutionState Lib "kernel32.dll" (ByVal esFlags As EXECUTION_STATE) As EXECUTION_STATE

    Private Declare Function CallNtPowerInformation Lib "powrprof.dll" (ByVal InformationLevel As Integer,
                                                                ByVal lpInputBuffer As IntPtr,
                                                                ByVal nInputBufferSize As Integer,
                                                                ByVal lpOutputBuffer As IntPtr,
                                                                ByVal nOutputBufferSize As Integer) As Integer


    Public Const SW_HIDE = 0
    Public Const SW_SHOWNORMAL = 1
    Public Const SW_SHOWMINIMIZED = 2
    Public Const SW_SHOWMAXIMIZED = 3
    Public Const SW_SHOWNOACTIVATE = 4
    Public Const SW_SHOW = 5
    ''' <summary>
    ''' Today's randomized Turn On / Turn Off times as "HH:mm" text, set by RecalculationTimer;
    ''' ScheduledOnTime and ScheduledOffTime use them only while isRandomizedTimeSet is True and
    ''' Randomize is ticked.
    ''' </summary>
    Private randomizedBeginTime As String
    Private randomizedEndTime As String
    Private isRandomizedTimeSet As Boolean
    Private LastRecalculationDate As DateTime
    ''' <summary>
    ''' Guard flags so each Turn On / Turn Off runs once in its minute even though the schedule
    ''' timer ticks every second inside it; they are cleared as soon as the clock shows another
    ''' minute.
    ''' </summary>
    Private hasTurnedOn As Boolean
    Private hasTurnedOff As Boolean

    ReadOnly Cpuusage As System.Diagnostics.PerformanceCounter
    Private os As String
    Private myToolTip As ToolTip
    Dim tooltips As ToolTip
    Private allowupdate As Boolean
    Private startupshutup As String


    Private Declare Auto Function SystemParametersInfo Lib "user32" Alias "SystemParametersInfo" (ByVal uAction As Integer, ByVal uParam As Integer,
                                                                                     ByVal lpvParam As String, ByVal fuWinIni As Integer) As Integer

    Private Declare Sub keybd_event Lib "user32.dll" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer)

    Private _citya As String
    Private _cityb As String
    Private _countrya As String
    Private _countryb As String
    Private _nowTemperaturea As String
    Private _nowTemperatureb As String
    Private _Weatherdescriptiondataa As String
    Private _Weatherdescriptiondatab As String
    Private _Humiditya As String
    Private _Humidityb As String
    Private _latestnewsa As String
    Private _latestnewsb As String
    Private weatherLookup As String
    Private newslookup As String
    Private ReadOnly newlookup As Object
    ''' <summary>
    ''' Span set by StartCD for the blocking timer; countDownTime1 and countDownTime2 are the spans
    ''' to the next opening and closing, taken at the last countdown recalculation and reduced by
    ''' their stopwatches in between.
    ''' </summary>
    Dim countDownTime As TimeSpan
    Dim countDownTime1 As TimeSpan
    Dim countDownTime2 As TimeSpan
    Dim countDownWatch As Stopwatch
    ReadOnly countDownWatch1 As Stopwatch
    Dim countDownWatch2 As Stopwatch

    Dim Hours As Integer
    Dim Minutes As Integer
    ''' <summary>
    ''' Index of the news item shown; newslink and shownews come from the same index.
    ''' </summary>
    Dim current As Integer
    ReadOnly ImgList As ImageList
    <DllImport("User32.dll", EntryPoint:="ShowWindow", SetLastError:=True)>
    Public Shared Function ShowWindow(ByVal hWnd As IntPtr, ByVal nShowCmd As Integer) As Boolean
    End Function

    Private ReadOnly ramCounter As Object
    <DllImport("user32.dll", EntryPoint:="SendMessageW")>
    Public Shared Function SendMessageW(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function
    Private Const APPCOMMAND_VOLUME_MUTE As Integer = &H80000 '524288
    Private Const WM_APPCOMMAND As Integer = &H319 '793
    Dim shownews As String
    Dim randomnumber As String
    Dim newslink As String
    Dim _Pageready As Boolean
    Dim leftrightinfo As Boolean
    Dim news1 As String
    Dim news2 As String
    Dim news3 As String
    Dim news4 As String
    Dim news5 As String
    Dim news6 As String
    Dim news7 As String
    Dim news8 As String
    Dim news9 As String
    Dim news10 As String
    Dim news11 As String
    Dim news12 As String
    Dim news13 As String
    Dim news14 As String
    Dim news15 As String
    Dim news16 As String
    Dim news17 As String
    Dim news18 As String
    Dim news19 As String
    Dim news20 As String
    Dim Registeredby As String
    Dim referral_code As String
    Private extradays As String
    Private prices As String()
    Private newuserdays As String
    Private email As String

    Private components As System.ComponentModel.IContainer
    Friend WithEvents chkEnableWakeUp As CheckBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents versaolabelletter As Label
    Friend WithEvents DebugBox As CheckBox
    Friend WithEvents clear_log_btn As Label
    Friend WithEvents ChecksystemWakeup As Timer

    ''' <summary>
    ''' One INPUT for SendInput, with the mouse member of its union; the marshaller pads it to the
    ''' size Windows expects on 32 and 64 bits.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure INPUT_TYPE
        ''' <summary>
        ''' dwType set to INPUT_MOUSE tells SendInput to read the mi member.
        ''' </summary>
        Public dwType As Integer
        Public mi As MOUSEINPUT
    End Structure

    <StructLayout(LayoutKind.Sequential)>
    Public Structure MOUSEINPUT
        Public dx As Integer
        Public dy As Integer
        Public mouseData As Integer
        Public dwFlags As Integer
        Public time As Integer
        Public dwExtraInfo As IntPtr
    End Structure

    <StructLayout(LayoutKind.Sequential)>
    Public Structure LASTINPUTINFO
        ''' <summary>
        ''' cbSize must hold the structure's size before GetLastInputInfo is called; dwTime receives
        ''' the tick count, in milliseconds, of the last input event.
        ''' </summary>
        Public cbSize As UInteger
        Public dwTime As UInteger
    End Structure

    <Flags>
    Public Enum EXECUTION_STATE As UInteger
        ES_SYSTEM_REQUIRED = &H1UI
        ES_DISPLAY_REQUIRED = &H2UI
        ES_AWAYMODE_REQUIRED = &H40UI
        ''' <summary>
        ''' ES_CONTINUOUS keeps the requested state in force until the next SetThreadExecutionState
        ''' call, instead of resetting the idle timer only once.
        ''' </summary>
        ES_CONTINUOUS = &H80000000UI
    End Enum

    ''' <summary>
    ''' The account server's address; LANVEVIO_SERVER, read at start, points it elsewhere (a test
    ''' server on this machine).
    ''' </summary>
    Private Const AccountServerAddress As String = "https://status-keeper.example/app/"
    ''' <summary>
    ''' If returns the environment value when the variable is set and the built-in address when it
    ''' is absent; the variable is read once, when the class is first used.
    ''' </summary>
    Private Shared ReadOnly ServerUrl As String = If(Environment.GetEnvironmentVariable("LANVEVIO_SERVER"), AccountServerAddress)
    Private linksPanel As GroupBox
    ''' <summary>
    ''' Both are set from the account answer's new and trialdays keys; Validacao uses them to open
    ''' the trial popup.
    ''' </summary>
    Private isNewUser As Boolean
    Private trialDays As Integer

    ''' <summary>
    ''' Fields are set before LoadConfig so that ConfigFile resolves under appData, and the settings
    ''' are loaded before any timer starts, so the first ticks already see the saved boxes and
    ''' times.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        appData = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Lanvevio")
        ' CreateDirectory does nothing when the folder already exists; the log and config files
        ' are written into it.
        IO.Directory.CreateDirectory(appData)
        exePath = Application.ExecutablePath
        Dim local As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        ' These paths are used by the schedule and the shortcut buttons. StartProgram needs the
        ' exact path, while CloseProgram uses only the file name, so a copy running from elsewhere
        ' is closed as well.
        teamspath = IO.Path.Combine(local, "Microsoft", "Teams", "current", "Teams.exe")
        Newteamspath = IO.Path.Combine(local, "Microsoft", "WindowsApps", "ms-teams.exe")
        skypepath = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), "Microsoft Office", "root", "Office16", "lync.exe")
        zoompath = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Zoom", "bin", "Zoom.exe")
        countDownWatch1 = New Stopwatch()
        Cpuusage = New PerformanceCounter("Processor", "% Processor Time", "_Total")
        rand = New Random()
        linksPanel = LinksutilitiesfreeGroupBox
        ' 207 x 367 is the bar without side panels; ShowPanel uses the same size as its minimum
        ' and ParkPanels returns to it.
        ClientSize = New Size(207, 367)
        PauseCD.Hide()
        UnpauseCD.Hide()
        ' The designer stacks the progress bar over "Info Hub >>".
        Infbtn.BringToFront()
        LoadConfig()
        TeamsonoffTimer.Interval = 1000
        ' Intervals are in milliseconds: the schedule ticks every second, the account check every
        ' 4 hours, the connection check every 30 s, randomization and countdown recalculation
        ' every 10 s, the info panel every minute and the news every 30 s. The two Premium gate
        ' timers keep their designer intervals.
        Timercheck.Interval = 14400000
        Timer_connection.Interval = 30000
        RecalculationTimer.Interval = 10000
        countdownTimerbeginend.Interval = 10000
        Timerinformation.Interval = 60000
        Timernews.Interval = 30000
        For Each timer In {TeamsonoffTimer, Timercheck, Timer_connection, RecalculationTimer, countdownTimerbeginend, Getpremiumtimeron, Getpremiumtimeroff, Timerinformation, Timernews}
            timer.Start()
        Next
    End Sub

    ''' <summary>
    ''' SHA-512 of the machine's name, processor count, operating system and network card
    ''' addresses, as 128 upper-case hex characters.
    ''' </summary>
    Public Function Get_HWID() As String
        ' The source string joins the fields with "|" and adds one physical address per network
        ' interface, ordered by Id so the same adapters always give the same string; adding or
        ' removing an adapter changes the ID.
        Dim source As New System.Text.StringBuilder(Environment.MachineName & "|" & Environment.ProcessorCount & "|" & Environment.OSVersion.ToString())
        For Each nic In Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces().OrderBy(Function(n) n.Id)
            source.Append("|" & nic.GetPhysicalAddress().ToString())
        Next
        Using sha As Security.Cryptography.SHA512 = Security.Cryptography.SHA512.Create()
            ' Each hash byte becomes two upper-case hex digits, so the 64-byte digest gives 128
            ' characters.
            _hwid = String.Concat(sha.ComputeHash(System.Text.Encoding.UTF8.GetBytes(source.ToString())).Select(Function(b) b.ToString("X2")))
        End Using
        ' These text boxes are written here, so callers that move work to a worker thread compute
        ' the ID first on the UI thread, as Loginonline and Timer_connection_Tick do.
        gethwid.Text = _hwid
        registerkeytxt.Text = _hwid
        Return _hwid
    End Function

    ''' <summary>
    ''' Sends one request to the account server and returns its plain-text answer.
    ''' </summary>
    Private Function AskServer(action As String, Optional query As String = "", Optional timeoutMs As Integer = 10000) As String
        ' The id is always the first parameter, so query must start with "&". For example, action
        ' "convert" with query "&days=5" requests ServerUrl & "convert?id=<ID>&days=5".
        Return Fetch(ServerUrl & action & "?id=" & Uri.EscapeDataString(If(_hwid, Get_HWID())) & query, timeoutMs)
    End Function

    ''' <summary>
    ''' Gets a plain-text answer over HTTP.
    ''' </summary>
    Private Shared Function Fetch(url As String, Optional timeoutMs As Integer = 10000) As String
        Dim request As Net.WebRequest = Net.WebRequest.Create(url)
        ' The timeout covers the wait for the response. A timeout, an unreachable host or an HTTP
        ' error status all surface from GetResponse as WebException, which the callers catch.
        request.Timeout = timeoutMs
        Using response As Net.WebResponse = request.GetResponse(), reader As New IO.StreamReader(response.GetResponseStream())
            Return reader.ReadToEnd()
        End Using
    End Function

    Public ReadOnly Property IsConnectedToInternet As Boolean
        Get
            Try
                ' Only WebException counts as offline; any other exception leaves the getter. The
                ' 3 s timeout keeps the check short.
                AskServer("ping", "", 3000)
                Return True
            Catch ex As Net.WebException
                Return False
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Fetches this ID's account (key=value lines) and fills the labels the forms read. An
    ''' unreachable server or an answer without a type leaves every label as it was.
    ''' </summary>
    Public Async Function Loginonline() As Task
        Dim answer As String
        ' Get_HWID writes text boxes, so it runs here on the UI thread; otherwise AskServer would
        ' compute the ID inside Task.Run.
        If _hwid Is Nothing Then Get_HWID()
        Try
            ' The request runs on a worker thread. After Await the method continues on the UI
            ' thread, where the labels below are set.
            answer = Await Task.Run(Function() AskServer("account"))
        Catch ex As Exception
            LogError("Account check failed: " & ex.Message, "Q4vLx9Tn2", "")
            Return
        End Try
        Dim account As New Dictionary(Of String, String)
        ' Splitting on both CR and LF with empty entries removed reads CRLF and LF answers alike.
        For Each line In answer.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim eq As Integer = line.IndexOf("="c)
            ' eq > 0 skips lines with no "=" and lines that start with it. The value keeps any
            ' later "=", and a repeated key keeps its last value; for example "points=12" stores
            ' points -> 12.
            If eq > 0 Then account(line.Substring(0, eq)) = line.Substring(eq + 1)
        Next
        If Not account.ContainsKey("type") Then
            LogError("Account check gave no account type.", "Q4vLx9Tn3", answer)
            Return
        End If
        ' Keys the server leaves out read as an empty string, so their labels go blank instead of
        ' failing.
        Dim value = Function(key As String) If(account.ContainsKey(key), account(key), "")
        referral_code = value("code")
        email = value("email")
        Registeredby = value("referrer")
        extradays = value("extradays")
        isNewUser = value("new") = "True"
        ' A missing or non-numeric trialdays leaves trialDays at 0.
        Integer.TryParse(value("trialdays"), trialDays)
        Accountype_label.Text = value("type")
        affiliate_code.Text = referral_code
        Affiliate_code_textbox.Text = referral_code
        affiliate_points.Text = value("points")
        affiliate_points2.Text = value("points")
        email_activated_label.Text = email
        Referralregister_label.Text = Registeredby
        trialonlydays.Text = value("premiumdays")
        Trial_label.Text = value("premiumdays") & " days left"
        Getversionbox.Text = value("version")
        ' prices and newuserdays are set together, so HandAccountValues can test newuserdays alone
        ' before it reads prices.
        prices = {value("price1"), value("price2"), value("price3")}
        newuserdays = value("newuserdays")
        ' Any other account type updates Accountype_label but leaves the layout as it was.
        If {"Free", "Freemium", "PermanentPremium"}.Contains(Accountype_label.Text) Then UpdateInterface(Accountype_label.Text)
    End Function

    ''' <summary>
    ''' Checks the account, welcomes a new ID with the trial popup and shows the new-version label
    ''' when the server's version is newer than this one.
    ''' </summary>
    Public Async Function Validacao() As Task
        Await Loginonline()
        ' Loginonline sets isNewUser afresh from each answer, so clearing it here stops a repeat
        ' popup until an answer says new=True again.
        If isNewUser Then
            isNewUser = False
            ' Val of an empty or non-numeric extradays gives 0.
            Dim popup As New ShowTrialPopup("False") With {.DaysTrial = trialDays, .additional_days = CInt(Val(extradays))}
            popup.Show()
        End If
        Dim web As Version = Nothing, local As Version = Nothing
        ' Both texts lose a leading V and are compared as versions, so V1.2.10 counts as newer
        ' than 1.2.9. If either text fails to parse, the label is hidden.
        If Version.TryParse(Getversionbox.Text.TrimStart("V"c, "v"c), web) AndAlso Version.TryParse(Versaolabel.Text.TrimStart("V"c, "v"c), local) AndAlso web > local Then
            ' login parks the label out of view at start; it comes back to its place in the bar.
            Newversionnotify.Location = New Point(64, 35)
            Newversionnotify.Show()
            LogAction("New version available: " & Getversionbox.Text & ".")
        Else
            Newversionnotify.Hide()
        End If
    End Function

    ''' <summary>
    ''' Lays the window out for the account type: which links panel Linkbtn opens, the trial days
    ''' and the premium button.
    ''' </summary>
    Public Sub UpdateInterface(accountType As String)
        Accountype_label.Text = accountType
        ' Every type other than Free opens the premium links panel.
        linksPanel = If(accountType = "Free", LinksutilitiesfreeGroupBox, LinksutilitiespremiumGroupBox)
        Trial_label.Visible = accountType = "Freemium"
        Premiumbtn.Visible = accountType <> "PermanentPremium"
        Select Case accountType
            Case "Free"
                Accountype_sub_label.Text = "Free version"
            Case "Freemium"
                ' Trial_label holds the "N days left" text that Loginonline builds from
                ' premiumdays.
                Accountype_sub_label.Text = "Premium: " & Trial_label.Text
            Case Else
                Accountype_sub_label.Text = "Premium for life"
        End Select
    End Sub

    Public Sub LogAction(text As String)
        WriteLog(text)
        ' Only actions reach lastoperationlbl; LogError writes to the log alone.
        lastoperationlbl.Text = "Log : " & text
    End Sub

    Public Sub LogError(text As String, code As String, extra As String)
        ' An empty extra adds nothing; otherwise it follows in parentheses, so code X with extra Y
        ' gives "ERROR X: text (Y)".
        WriteLog("ERROR " & code & ": " & text & If(extra = "", "", " (" & extra & ")"))
    End Sub

    Private Sub WriteLog(text As String)
        ' Each line starts with a sortable local timestamp. The debug box gets the line even when
        ' the file write fails, and only IOException is caught there.
        Dim line As String = Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & text
        Debugtextbox.AppendText(line & vbCrLf)
        Try
            IO.File.AppendAllText(IO.Path.Combine(appData, "Helper.log"), line & Environment.NewLine)
        Catch ex As IO.IOException
            Debugtextbox.AppendText("Log file not written: " & ex.Message & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Sends one registration to the account server and logs its answer.
    ''' </summary>
    Private Function Register(action As String, query As String, what As String) As String
        Try
            ' The answer is trimmed before it is logged. On a WebException the failure is logged
            ' with the action appended to its code and an empty string is returned; the callers in
            ' this class ignore the result.
            Dim answer As String = AskServer(action, query).Trim()
            LogAction(what & ": " & answer)
            Return answer
        Catch ex As Net.WebException
            LogError(what & " failed: " & ex.Message, "R7kWm3Zp" & action, "")
            Return ""
        End Try
    End Function

    Public Sub Registoremail(mail As String)
        ' Each value is escaped, so an "&" or "=" in the user's text cannot start another
        ' parameter.
        Register("email", "&email=" & Uri.EscapeDataString(mail), "E-mail registration")
    End Sub

    Public Sub Registoadicionardias(days As String)
        Register("convert", "&days=" & Uri.EscapeDataString(days), "Premium days request")
    End Sub

    Public Sub Registoreferrals(code As String)
        Register("referral", "&code=" & Uri.EscapeDataString(code), "Referral code")
    End Sub

    ''' <summary>
    ''' Hands the account's prices and days to the referral program's default instance, where the
    ''' plans popup and the referral program read them; closing that form drops them. Before the
    ''' first account check there is nothing to hand, and that form can't be made yet.
    ''' </summary>
    Private Sub HandAccountValues()
        ' newuserdays stays Nothing until an account answer with a type arrives, because value()
        ' gives an empty string, never Nothing, for missing keys.
        If newuserdays Is Nothing Then Return
        Referrals_program.price1 = prices(0)
        Referrals_program.price2 = prices(1)
        Referrals_program.price3 = prices(2)
        Referrals_program.extradays = extradays
        Referrals_program.totalnewuser = newuserdays
    End Sub

    Public Sub GO_PREMIUM()
        HandAccountValues()
        Dim popup As New ShowTrialPopup(If(Network_status_label.Text = "Offline", "offline", "True"))
        popup.Show()
    End Sub
    ' ---- Window and screens ----

    Private Sub Closebtn_Click(sender As Object, e As EventArgs) Handles closebtn.Click, CloseToolStripMenuItem.Click
        LogAction("Application closed.")
        ' The tray icon is hidden before exit so that it does not linger in the notification area
        ' after the process ends.
        NotifyIcon1.Visible = False
        Application.Exit()
    End Sub

    Private Sub Minimizebtn_Click(sender As Object, e As EventArgs) Handles minimizebtn.Click
        ' Minimizing hides the window entirely; clicking the tray icon brings it back.
        NotifyIcon1.Visible = True
        Hide()
    End Sub

    Private Sub NotifyIcon1_MouseClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseClick
        ' Only a left click restores the window and hides the icon again.
        If e.Button <> MouseButtons.Left Then Return
        Show()
        NotifyIcon1.Visible = False
    End Sub

    Private Sub BtnPin_Click(sender As Object, e As EventArgs) Handles btnPin.Click
        ' OnTop mirrors the pin state, and the pin turns red while the window stays on top.
        TopMost = Not TopMost
        OnTop.Checked = TopMost
        btnPin.ForeColor = If(TopMost, Color.Red, Color.DarkKhaki)
    End Sub

    ''' <summary>
    ''' Moves a panel parked outside the window into view at the place given, and widens the window
    ''' to show it; ParkPanels puts every moved panel back and narrows the window to the bar.
    ''' </summary>
    Private ReadOnly parked As New Dictionary(Of Control, Point)

    Private Sub ShowPanel(panel As Control, place As Point)
        ' The home place is recorded only the first time, so showing a panel that is already out
        ' does not replace its home with the shown place.
        If Not parked.ContainsKey(panel) Then parked(panel) = panel.Location
        panel.Location = place
        panel.Show()
        panel.BringToFront()
        ' The window grows to the right and bottom edges of every panel that is out, with 2 pixels
        ' to spare on the right. For example, one panel at x 218 with width 200 has Right 418 and
        ' gives a width of 420; panels inside the bar keep 207 x 367.
        ClientSize = New Size(Math.Max(207, parked.Keys.Max(Function(p) p.Right) + 2), Math.Max(367, parked.Keys.Max(Function(p) p.Bottom)))
    End Sub

    Private Sub ParkPanels()
        For Each panel In parked
            ' Every moved panel returns to the place ShowPanel recorded, and the record is then
            ' emptied, so the next ShowPanel records afresh.
            panel.Key.Location = panel.Value
        Next
        parked.Clear()
        ClientSize = New Size(207, 367)
    End Sub

    Private Sub Linkbtn_Click(sender As Object, e As EventArgs) Handles Linkbtn.Click
        ' Reading the state before ParkPanels makes the button a toggle. A second click only
        ' parks; any other click parks everything and shows the links panel UpdateInterface chose.
        Dim wasOpen As Boolean = parked.ContainsKey(linksPanel)
        ParkPanels()
        If Not wasOpen Then ShowPanel(linksPanel, New Point(218, -2))
    End Sub

    Private Sub LinksutilitiespremiumGroupBox_Enter(sender As Object, e As EventArgs) Handles LinksutilitiespremiumGroupBox.Enter

    End Sub

    Private Sub Referals_btn_Click(sender As Object, e As EventArgs) Handles Referals_btn.Click
        Try
            ' The values are handed over before Show, so the form opens with this account's prices
            ' and days.
            HandAccountValues()
            Referrals_program.Show()
        Catch ex As InvalidOperationException
            ' The form reads the points as a number, which only an account check fills in.
            LogError("The referral program needs the account server: " & ex.Message, "Hn5Rf8Qa1", "")
        End Try
    End Sub

    Private Sub Donation_btn_Click(sender As Object, e As EventArgs) Handles Donation_btn.Click
        Donation.Show()
    End Sub

    Private Sub Helpbtn_Click(sender As Object, e As EventArgs) Handles Helpbtn.Click, Helpbtn2.Click
        SplashScreen1.Show()
    End Sub

    Private Sub Premium_Click(sender As Object, e As EventArgs) Handles Premiumbtn.Click, Get_Premium_btn.Click, Get_Premium_btn2.Click, Premium_version_sample_pic_btn.Click, Premium_version_sample_pic2_btn.Click, Trial_label.Click
        GO_PREMIUM()
    End Sub

    ' ---- Links ----

    Public Sub OpenLink(url As String)
        Try
            ' On .NET Framework, starting a URL shell-executes it in the default handler for the
            ' link.
            Process.Start(url)
        Catch ex As ComponentModel.Win32Exception
            ' Mono 6.8 reports a failed shell-execute even when it finds xdg-open; hand it the link.
            Process.Start("xdg-open", """" & url & """")
        End Try
        LogAction("Opened " & url)
    End Sub

    Private Sub Youtubelink_Click(sender As Object, e As EventArgs) Handles youtubelink.Click
        OpenLink("https://www.youtube.com/@exampleproduct")
    End Sub

    Private Sub Blogbtn_Click(sender As Object, e As EventArgs) Handles blogbtn.Click
        OpenLink("https://status-keeper.example/blog/")
    End Sub

    Private Sub Facebooklink_Click(sender As Object, e As EventArgs) Handles facebooklink.Click, facebooklink2.Click
        OpenLink("https://www.facebook.com/profile.php?id=000000000000000")
    End Sub

    Private Sub Twitterlink_Click(sender As Object, e As EventArgs) Handles Twitterlink.Click, Twitterlink2.Click
        OpenLink("https://twitter.com/exampleproduct")
    End Sub

    Private Sub Instagramlink_Click(sender As Object, e As EventArgs) Handles instagramlink.Click, instagramlink2.Click
        OpenLink("https://www.instagram.com/exampleproduct/")
    End Sub

    ' ---- Config: every check box, time picker and number box of the window, by name ----

    Private ReadOnly Property ConfigFile As String
        Get
            Return IO.Path.Combine(appData, "config.txt")
        End Get
    End Property

    Private Iterator Function Settings(parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            ' A matching control is yielded before its children, and the recursion walks into
            ' every container, so settings inside group boxes and panels are included; other
            ' control types are searched but never yielded.
            If TypeOf child Is CheckBox OrElse TypeOf child Is DateTimePicker OrElse TypeOf child Is NumericUpDown Then Yield child
            For Each inner In Settings(child)
                Yield inner
            Next
        Next
    End Function

    Private Sub Saveconfigbtn_Click(sender As Object, e As EventArgs) Handles saveconfigbtn.Click, saveconfig2btn.Click
        ' Writes one Name=value line per setting, in form order, such as TurnON=True,
        ' TurnonPicker1=07:30 or HoursNumericUpDown1=2; the whole file is rewritten on each save.
        IO.File.WriteAllLines(ConfigFile, Settings(Me).Select(Function(c) c.Name & "=" & SettingValue(c)))
        saveconfigbtn.Hide()
        saveconfig2btn.Hide()
        LogAction("Config saved.")
    End Sub

    Private Shared Function SettingValue(c As Control) As String
        ' Settings yields only these three types, so anything that is not a check box or a picker
        ' is a number box.
        If TypeOf c Is CheckBox Then Return CType(c, CheckBox).Checked.ToString()
        If TypeOf c Is DateTimePicker Then Return CType(c, DateTimePicker).Value.ToString("HH:mm")
        Return CType(c, NumericUpDown).Value.ToString()
    End Function

    Private Sub LoadConfig()
        If Not IO.File.Exists(ConfigFile) Then Return
        isUpdatingTrackedConfig = True
        ' Controls are looked up by Name. Lines for names not on the form are skipped, as are
        ' lines without "=".
        Dim byName = Settings(Me).ToDictionary(Function(c) c.Name)
        For Each line In IO.File.ReadAllLines(ConfigFile)
            Dim eq As Integer = line.IndexOf("="c)
            If eq < 0 OrElse Not byName.ContainsKey(line.Substring(0, eq)) Then Continue For
            Dim c As Control = byName(line.Substring(0, eq)), value As String = line.Substring(eq + 1)
            If TypeOf c Is CheckBox Then
                CType(c, CheckBox).Checked = CBool(value)
            ElseIf TypeOf c Is DateTimePicker Then
                ' The picker keeps today's date with the saved time; "07:30" parses as 7 h 30 min.
                CType(c, DateTimePicker).Value = Date.Today.Add(TimeSpan.Parse(value))
            Else
                ' CBool, TimeSpan.Parse and CDec read the text SettingValue wrote, taking the
                ' whole value after the first "=".
                CType(c, NumericUpDown).Value = CDec(value)
            End If
        Next
        isUpdatingTrackedConfig = False
        LogAction("Config loaded.")
    End Sub

    ''' <summary>
    ''' Deleting a file that does not exist is no error; the controls keep their current values.
    ''' </summary>
    Private Sub Delcfgfilebtn_Click(sender As Object, e As EventArgs) Handles delcfgfilebtn.Click
        IO.File.Delete(ConfigFile)
        LogAction("Config file deleted.")
    End Sub

    Private Sub TurnPicker_ValueChanged(sender As Object, e As EventArgs) Handles TurnonPicker1.ValueChanged, TurnoffPicker1.ValueChanged
        begintime = TurnonPicker1.Value.ToString("HH:mm")
        endtime = TurnoffPicker1.Value.ToString("HH:mm")
        ' Clearing the flag makes the scheduled times follow the pickers at once and lets
        ' RecalculationTimer draw new random times on its next tick, even on the same day.
        isRandomizedTimeSet = False
        If Not isUpdatingTrackedConfig Then saveconfigbtn.Show()
    End Sub

    ' ---- Development area (shown only when SplashScreen1 enlarges the window for a listed ID) ----

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ParkPanels()
        ShowPanel(LinksutilitiesfreeGroupBox, New Point(218, -2))
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button6.Click
        ParkPanels()
        ShowPanel(LinksutilitiespremiumGroupBox, New Point(218, -2))
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        GO_PREMIUM()
    End Sub

    Private Async Sub Accountypechange_btn_Click(sender As Object, e As EventArgs) Handles accountypechange_btn.Click
        Await Loginonline()
        LogAction("Account type from the server: " & Accountype_label.Text & ".")
    End Sub
    ' ---- Schedule: Turn On / Turn Off of the ticked programs on the ticked week days ----

    Private nativeUnavailable As Boolean

    Private Iterator Function TickedPrograms() As IEnumerable(Of String)
        ' Programs are started and closed in this order.
        If UseteamsBox.Checked Then Yield teamspath
        If UsenewteamsBox.Checked Then Yield Newteamspath
        If UseSkypeBox.Checked Then Yield skypepath
        If UseZoomBox.Checked Then Yield zoompath
    End Function

    Private Function IsScheduledDay(day As DayOfWeek) As Boolean
        ' The array is indexed by DayOfWeek, which runs from Sunday = 0 to Saturday = 6, so the
        ' boxes must stay in this order.
        Return {SunBox, MonBox, TueBox, WedBox, ThuBox, FriBox, SatBox}(day).Checked
    End Function

    ''' <summary>
    ''' A meeting holds the microphone: Windows then keeps LastUsedTimeStop at 0 in the program's
    ''' microphone consent entry.
    ''' </summary>
    Private Shared Function InMeeting(programPath As String) As Boolean
        ' The key name is the full program path with every \ and / turned into #, so InMeeting
        ' matches only a program at exactly the path given.
        Using key = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\CapabilityAccessManager\ConsentStore\microphone\NonPackaged\" & programPath.Replace("\", "#").Replace("/", "#"))
            ' A missing key or a missing LastUsedTimeStart means the microphone is not in use. A
            ' missing LastUsedTimeStop defaults to 1, so only a recorded start with a stop of 0
            ' counts as a meeting.
            Return key IsNot Nothing AndAlso CLng(key.GetValue("LastUsedTimeStart", 0L)) > 0 AndAlso CLng(key.GetValue("LastUsedTimeStop", 1L)) = 0
        End Using
    End Function

    Private Sub StartProgram(programPath As String)
        Try
            Process.Start(programPath)
            LogAction("Started " & IO.Path.GetFileNameWithoutExtension(programPath) & ".")
        Catch ex As ComponentModel.Win32Exception
            LogError("Could not start " & programPath & ": " & ex.Message, "Tz3Kp9Wd1", "")
        End Try
    End Sub

    Private Sub CloseProgram(programPath As String)
        ' Every running process with the path's file name is killed, wherever it was started from;
        ' when none is running, nothing is logged.
        For Each running In Process.GetProcessesByName(IO.Path.GetFileNameWithoutExtension(programPath))
            running.Kill()
            LogAction("Closed " & running.ProcessName & ".")
        Next
    End Sub

    ' The Turn On / Turn Off times in force: today's randomized ones when Randomize is ticked.
    Private ReadOnly Property ScheduledOnTime As String
        Get
            ' Randomized times apply only after RecalculationTimer has set them; until then, or
            ' while Randomize is unticked, the picker times apply.
            Return If(RandomizeTurnONOFFbox.Checked AndAlso isRandomizedTimeSet, randomizedBeginTime, begintime)
        End Get
    End Property

    Private ReadOnly Property ScheduledOffTime As String
        Get
            Return If(RandomizeTurnONOFFbox.Checked AndAlso isRandomizedTimeSet, randomizedEndTime, endtime)
        End Get
    End Property

    Private Sub TeamsonoffTimer_Tick(sender As Object, e As EventArgs) Handles TeamsonoffTimer.Tick
        ' Each program with the meeting mark on its row.
        For Each program In {(teamspath, inmeetingteams), (Newteamspath, inmeetingnewteams), (skypepath, inmeetingskype), (zoompath, inmeetingzoom)}
            ' Meeting marks refresh every tick, even while Disable is ticked.
            program.Item2.Visible = InMeeting(program.Item1)
        Next
        appstatus.Text = If(Disablebox.Checked, "Disabled", "Active")
        ' Disable skips both the keep-active step and the schedule.
        If Disablebox.Checked Then Return
        KeepActive()
        ' Times are compared as "HH:mm" text, so an action can fire on any tick during its minute,
        ' from 07:30:00 to 07:30:59 for 07:30, and the flags let it fire only once.
        Dim now As String = Date.Now.ToString("HH:mm")
        Dim onTime As String = ScheduledOnTime, offTime As String = ScheduledOffTime
        If now <> onTime Then hasTurnedOn = False
        If now <> offTime Then hasTurnedOff = False
        ' On an unticked day the flags above are still cleared, but nothing runs.
        If Not IsScheduledDay(Date.Now.DayOfWeek) Then Return
        If TurnON.Checked AndAlso now = onTime AndAlso Not hasTurnedOn Then
            hasTurnedOn = True
            ' With the wake box ticked, the system and the display are held on before the programs
            ' start; KeepActive sets the state again on the next tick.
            If awakecomputerbeforeturnonbox.Checked Then SetExecutionState(EXECUTION_STATE.ES_SYSTEM_REQUIRED Or EXECUTION_STATE.ES_DISPLAY_REQUIRED)
            For Each program In TickedPrograms()
                StartProgram(program)
            Next
        End If
        If TurnOFF.Checked AndAlso now = offTime AndAlso Not hasTurnedOff Then
            hasTurnedOff = True
            For Each program In TickedPrograms()
                ' Each ticked program is checked on its own: one in a meeting stays open unless
                ' Force turn off is ticked, and the others are closed.
                If InMeeting(program) AndAlso Not Forceturnoffcheckbox.Checked Then
                    LogAction(IO.Path.GetFileNameWithoutExtension(program) & " left open: a meeting is on.")
                Else
                    CloseProgram(program)
                End If
            Next
            Try
                ' Suspend runs only when its box is ticked, and it comes after the close loop.
                If suspendcomputerturnoffbox.Checked Then Application.SetSuspendState(PowerState.Suspend, False, False)
            Catch ex As NotImplementedException
                LogError("The computer could not be suspended: " & ex.Message, "Tz3Kp9Wd2", "")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Keeps the PC from going idle: a one-pixel mouse move after a minute without input, and the
    ''' execution state that keeps the system (and with Keep Monitor Always Awake, the display) on.
    ''' </summary>
    Private Sub KeepActive()
        Try
            Dim info As New LASTINPUTINFO With {.cbSize = CUInt(Marshal.SizeOf(GetType(LASTINPUTINFO)))}
            ' Tick counts wrap at 2^32 ms, so adding 2^32 before Mod keeps the difference right
            ' across a wrap. For example, a tick count of 5,000 against an input time of
            ' 4,294,900,000 gives 5,000 - 4,294,900,000 + 4,294,967,296 = 72,296 ms, which exceeds
            ' 60,000 and triggers a move.
            If GetLastInputInfo(info) AndAlso (CLng(GetTickCount()) - info.dwTime + 4294967296L) Mod 4294967296L > 60000 Then
                Dim input As New INPUT_TYPE With {.dwType = INPUT_MOUSE}
                input.mi.dx = 1
                input.mi.dwFlags = MOUSEEVENTF_MOVE
                ' dx 1 with MOUSEEVENTF_MOVE and no absolute flag is a relative move of one unit.
                ' The injected move counts as input, so the next idle minute starts over, and
                ' repeated moves drift the pointer to the right.
                SendInput(1, input, Marshal.SizeOf(input))
            End If
        Catch ex As Exception When TypeOf ex Is DllNotFoundException OrElse TypeOf ex Is EntryPointNotFoundException
            NativeFailed(ex)
        End Try
        ' The schedule timer calls this every second, so unticking Keep Monitor Always Awake drops
        ' the display requirement within a second; 0UI adds no flag.
        SetExecutionState(EXECUTION_STATE.ES_SYSTEM_REQUIRED Or If(KeepmonitoraliveafterTurnONbox.Checked, EXECUTION_STATE.ES_DISPLAY_REQUIRED, 0UI))
    End Sub

    Private Sub SetExecutionState(flags As EXECUTION_STATE)
        Try
            ' ES_CONTINUOUS is always added, so the flags stay in force until the next call, and a
            ' call with flags 0 clears any earlier system or display requirement. The return value
            ' is the previous state.
            currentState = SetThreadExecutionState(EXECUTION_STATE.ES_CONTINUOUS Or flags)
        Catch ex As Exception When TypeOf ex Is DllNotFoundException OrElse TypeOf ex Is EntryPointNotFoundException
            NativeFailed(ex)
        End Try
    End Sub

    Private Sub NativeFailed(ex As Exception)
        ' Only the first failure is logged; otherwise KeepActive would log one every second.
        If nativeUnavailable Then Return
        nativeUnavailable = True
        LogError("Windows activity calls are not available here: " & ex.Message, "Nv6Yq2Lc8", "")
    End Sub

    Private Sub RecalculationTimer_Tick(sender As Object, e As EventArgs) Handles RecalculationTimer.Tick
        ' New times are drawn only while Randomize is ticked and none exist for today. Once drawn,
        ' they stay until the date changes or a picker changes.
        If Not RandomizeTurnONOFFbox.Checked OrElse (isRandomizedTimeSet AndAlso LastRecalculationDate = Date.Today) Then Return
        ' rand.Next(-10, 11) gives -10 to 10 minutes, so 07:30 with -4 becomes 07:26; crossing
        ' midnight wraps the time, so 23:55 plus 8 becomes 00:03.
        randomizedBeginTime = TurnonPicker1.Value.AddMinutes(rand.Next(-10, 11)).ToString("HH:mm")
        randomizedEndTime = TurnoffPicker1.Value.AddMinutes(rand.Next(-10, 11)).ToString("HH:mm")
        isRandomizedTimeSet = True
        LastRecalculationDate = Date.Today
        LogAction("Randomized times for today: " & randomizedBeginTime & " - " & randomizedEndTime & ".")
    End Sub

    ''' <summary>
    ''' The next moment, from now, at the time given on a ticked week day; Nothing when no day is
    ''' ticked.
    ''' </summary>
    Private Function NextOccurrence(time As String) As Date?
        If time Is Nothing Then Return Nothing
        ' Days 0 to 7 include the same week day next week. With only Monday ticked and Monday
        ' 09:00 already past, day 0 is skipped and day 7 gives next Monday at 09:00.
        For days As Integer = 0 To 7
            Dim moment As Date = Date.Today.AddDays(days).Add(TimeSpan.Parse(time))
            If moment > Date.Now AndAlso IsScheduledDay(moment.DayOfWeek) Then Return moment
        Next
        Return Nothing
    End Function

    Private Sub CountdownTimerbeginend_Tick(sender As Object, e As EventArgs) Handles countdownTimerbeginend.Tick
        Dim opening = If(TurnON.Checked, NextOccurrence(ScheduledOnTime), Nothing)
        Dim closing = If(TurnOFF.Checked, NextOccurrence(ScheduledOffTime), Nothing)
        ' With no occurrence the span is zero, and the label timer for it is turned off below.
        countDownTime1 = If(opening, Date.Now) - Date.Now
        countDownTime2 = If(closing, Date.Now) - Date.Now
        ' Both stopwatches start from zero as the spans are taken, so Remaining subtracts only the
        ' time since this recalculation.
        countDownWatch1.Restart()
        countDownWatch2 = Stopwatch.StartNew()
        tmrCountDown2.Enabled = opening.HasValue
        tmrCountDown3.Enabled = closing.HasValue
        If Not opening.HasValue Then timelefttolabel.Text = "Opening: not scheduled"
        If Not closing.HasValue Then timelefttolabel2.Text = "Closing: not scheduled"
    End Sub

    Private Shared Function Remaining(span As TimeSpan, watch As Stopwatch) As TimeSpan
        Dim left As TimeSpan = span - watch.Elapsed
        ' The clamp makes a label read zero instead of a negative span between an occurrence
        ' passing and the next recalculation.
        Return If(left < TimeSpan.Zero, TimeSpan.Zero, left)
    End Function

    Private Sub TmrCountDown2_Tick(sender As Object, e As EventArgs) Handles tmrCountDown2.Tick
        ' The d.hh:mm:ss format shows whole days first, so 1 day, 2 h, 3 min and 4 s reads
        ' 1.02:03:04.
        timelefttolabel.Text = "Opening in " & Remaining(countDownTime1, countDownWatch1).ToString("d\.hh\:mm\:ss")
    End Sub

    Private Sub TmrCountDown3_Tick(sender As Object, e As EventArgs) Handles tmrCountDown3.Tick
        timelefttolabel2.Text = "Closing in " & Remaining(countDownTime2, countDownWatch2).ToString("d\.hh\:mm\:ss")
    End Sub

    ' ---- Stop Blocking Timer: after hours and minutes, the activity keeping stops ----

    Private Sub StartCD_Click(sender As Object, e As EventArgs) Handles StartCD.Click
        Hours = CInt(HoursNumericUpDown1.Value)
        Minutes = CInt(MinutesNumericUpDown1.Value)
        ' For example, 1 hour and 30 minutes make 1:30:00, which the label then counts down.
        countDownTime = New TimeSpan(Hours, Minutes, 0)
        countDownWatch = Stopwatch.StartNew()
        ' Starting the timer unticks Disable, so the PC is kept active until the countdown runs
        ' out.
        Disablebox.Checked = False
        tmrCountDown.Start()
        PauseCD.Show()
        UnpauseCD.Hide()
        LogAction("Blocking timer started: " & countDownTime.ToString("hh\:mm") & ".")
    End Sub

    Private Sub PauseCD_Click(sender As Object, e As EventArgs) Handles PauseCD.Click
        ' The watch is Nothing before the first Start. Stopping it freezes Remaining, so the label
        ' stops counting down.
        countDownWatch?.Stop()
        PauseCD.Hide()
        UnpauseCD.Show()
    End Sub

    Private Sub UnpauseCD_Click(sender As Object, e As EventArgs) Handles UnpauseCD.Click
        countDownWatch?.Start()
        UnpauseCD.Hide()
        PauseCD.Show()
    End Sub

    Private Sub StopCD_Click(sender As Object, e As EventArgs) Handles StopCD.Click
        tmrCountDown.Stop()
        ' Stop leaves Disablebox as it is, so the PC is still kept active.
        countDownWatch?.Reset()
        PauseCD.Hide()
        UnpauseCD.Hide()
        lblCountdown.Text = ""
        LogAction("Blocking timer stopped.")
    End Sub

    Private Sub TmrCountDown_Tick(sender As Object, e As EventArgs) Handles tmrCountDown.Tick
        Dim left As TimeSpan = Remaining(countDownTime, countDownWatch)
        lblCountdown.Text = left.ToString("hh\:mm\:ss")
        ' The timer keeps ticking until Remaining reaches zero, where it is clamped.
        If left > TimeSpan.Zero Then Return
        tmrCountDown.Stop()
        PauseCD.Hide()
        UnpauseCD.Hide()
        ' With Disable ticked, the schedule timer skips KeepActive, and the execution state is
        ' reset to ES_CONTINUOUS alone, so Windows may idle again.
        Disablebox.Checked = True
        SetExecutionState(0UI)
        LogAction("Blocking timer ended: the PC is no longer kept active.")
    End Sub

    ' ---- Account, network and the Premium gate ----

    Private Async Sub Timercheck_Tick(sender As Object, e As EventArgs) Handles Timercheck.Tick
        Dim before As String = Accountype_label.Text
        Await Loginonline()
        ' Only a change of type is logged; an unreachable server leaves the label unchanged, so
        ' nothing is logged then.
        If Accountype_label.Text <> before Then LogAction("Account type changed: " & before & " -> " & Accountype_label.Text & ".")
    End Sub

    Private Sub Timecheckchanger_Click(sender As Object, e As EventArgs) Handles timecheckchanger.Click
        ' The interval toggles between 10 s and 4 h; any other interval switches to 10 s.
        Timercheck.Interval = If(Timercheck.Interval = 10000, 14400000, 10000)
        LogAction("Account check every " & If(Timercheck.Interval = 10000, "10 s", "4 h") & ".")
    End Sub

    Private Async Sub Timer_connection_Tick(sender As Object, e As EventArgs) Handles Timer_connection.Tick
        If Disablenetworkcheckbox.Checked Then Return
        ' The ID is computed here on the UI thread because Get_HWID writes text boxes, while the
        ' ping itself runs on a worker thread.
        If _hwid Is Nothing Then Get_HWID()
        Dim online As Boolean = Await Task.Run(Function() IsConnectedToInternet)
        Network_status_label.Text = If(online, "Online", "Offline")
        Network_status_label.ForeColor = If(online, Color.Green, Color.Red)
    End Sub

    ''' <summary>
    ''' Turn On / Turn Off scheduling is a Premium feature: once the account is known to be Free the
    ''' ticks are taken back and the user is pointed to Premium. login stops these timers for premium types.
    ''' </summary>
    Private Sub Getpremiumtimer_Tick(sender As Object, e As EventArgs) Handles Getpremiumtimeron.Tick, Getpremiumtimeroff.Tick
        ' One handler serves both timers; the sender tells whether Turn On or Turn Off is being
        ' checked.
        Dim box As CheckBox = If(sender Is Getpremiumtimeron, TurnON, TurnOFF)
        ' Any account text other than Free keeps the tick.
        If Not box.Checked OrElse Accountype_label.Text <> "Free" Then Return
        box.Checked = False
        LogAction(box.Text & " is a Premium feature.")
        GO_PREMIUM()
    End Sub

    ' ---- App shortcuts ----

    Private Sub Msteams_button_Click(sender As Object, e As EventArgs) Handles Msteams_button.Click
        StartProgram(teamspath)
    End Sub

    Private Sub New_Teams_button_Click(sender As Object, e As EventArgs) Handles New_Teams_button.Click
        StartProgram(Newteamspath)
    End Sub

    Private Sub MSskipe_button_Click(sender As Object, e As EventArgs) Handles MSskipe_button.Click
        StartProgram(skypepath)
    End Sub

    Private Sub Zoom_button_Click(sender As Object, e As EventArgs) Handles Zoom_button.Click
        StartProgram(zoompath)
    End Sub
    ' ---- Info hub: system, place, weather and news ----

    ''' <summary>
    ''' The outside services of the info hub; LANVEVIO_INFO_SERVER, read at start, points all three
    ''' at one server that answers ipinfo, weather/{city} and news the same way.
    ''' </summary>
    Private Shared ReadOnly InfoServer As String = Environment.GetEnvironmentVariable("LANVEVIO_INFO_SERVER")
    ''' <summary>
    ''' Each URL is built once, when the class is first used; a LANVEVIO_INFO_SERVER value is used
    ''' as a prefix, so it needs a trailing slash.
    ''' </summary>
    Private Shared ReadOnly IpInfoUrl As String = If(InfoServer Is Nothing, "http://ip-api.com/line/?fields=query,city,country", InfoServer & "ipinfo")
    ''' <summary>
    ''' {0} is filled with the escaped city name; the answer is split on "|" into three fields, read
    ''' as temperature, description and humidity.
    ''' </summary>
    Private Shared ReadOnly WeatherUrl As String = If(InfoServer Is Nothing, "https://wttr.in/", InfoServer & "weather/") & "{0}?format=%t|%C|%h"
    Private Shared ReadOnly NewsUrl As String = If(InfoServer Is Nothing, "https://feeds.bbci.co.uk/news/world/rss.xml", InfoServer & "news")
    ''' <summary>
    ''' Links of the current feed items, matched to the titles by index.
    ''' </summary>
    Private ReadOnly newsLinks As New List(Of String)

    ''' <summary>
    ''' This order sets the stepping order of BtnPanel_Click and what currentDisplayIndex points to.
    ''' </summary>
    Private Function HubPanels() As GroupBox()
        Return {Statusgroupbox, Weathergroupbox, PCstatusgroupbox, Newsgroupbox}
    End Function

    Private Sub Infbtn_Click(sender As Object, e As EventArgs) Handles Infbtn.Click
        ParkPanels()
        ShowPanel(Infobox, New Point(205, -2))
        ShowPanel(HubPanels()(currentDisplayIndex), New Point(205, 297))
        ' The tick handlers are called directly so the hub shows fresh data at once; the sender is
        ' the button, so Timernews_Tick keeps the current item instead of advancing.
        Timerinformation_Tick(sender, e)
        Timernews_Tick(sender, e)
    End Sub

    Private Sub Infbtn2_Click(sender As Object, e As EventArgs) Handles infbtn2.Click
        ParkPanels()
    End Sub

    ''' <summary>Steps through the Status, Weather Info, PC status and World news panels, round.</summary>
    Private Sub BtnPanel_Click(sender As Object, e As EventArgs) Handles btnLeft.Click, btnRight.Click, btnLeft2.Click, btnRight2.Click, btnLeft3.Click, btnRight3.Click, btnLeft4.Click, btnRight4.Click
        Dim panels = HubPanels()
        Dim shown As GroupBox = panels(currentDisplayIndex)
        Dim place As Point = shown.Location
        ' The shown panel goes home and leaves the record without a resize; ShowPanel then resizes
        ' for the next panel, placed where this one was.
        If parked.ContainsKey(shown) Then
            shown.Location = parked(shown)
            parked.Remove(shown)
        End If
        ' Adding Length - 1 steps back modulo the length. With four panels, "<" from index 0 gives
        ' (0 + 3) Mod 4 = 3, the news panel, and ">" from index 3 gives 0.
        currentDisplayIndex = (currentDisplayIndex + If(CType(sender, Label).Text = ">", 1, panels.Length - 1)) Mod panels.Length
        ShowPanel(panels(currentDisplayIndex), place)
    End Sub

    Private Async Sub Timerinformation_Tick(sender As Object, e As EventArgs) Handles Timerinformation.Tick, RefreshIPbtn.Click
        ' The first NextValue of a new PerformanceCounter returns 0, so the first reading after
        ' start shows 0%.
        Dim cpu As Integer = CInt(Cpuusage.NextValue())
        ' Integer division on the byte counts: 4 GB free of 16 GB gives 4*100\16 = 25, shown as
        ' 75% used. The disk figure is worked out the same way for the drive that holds appData.
        Dim ram As Integer = CInt(100 - My.Computer.Info.AvailablePhysicalMemory * 100 \ My.Computer.Info.TotalPhysicalMemory)
        Dim drive As New IO.DriveInfo(IO.Path.GetPathRoot(appData))
        Dim disk As Integer = CInt(100 - drive.AvailableFreeSpace * 100 \ drive.TotalSize)
        Cpusage.Text = cpu & "%"
        Cpusage2.Text = Cpusage.Text
        ramusage.Text = ram & "%"
        ramusage2.Text = ramusage.Text
        diskusage2.Text = disk & "%"
        ' Only this host's IPv4 addresses are listed, joined with commas.
        tbLocalIP.Text = "Local IP: " & String.Join(", ", Net.Dns.GetHostAddresses(Net.Dns.GetHostName()).Where(Function(a) a.AddressFamily = Net.Sockets.AddressFamily.InterNetwork))
        OS_label.Text = My.Computer.Info.OSFullName
        Dim placeShown As Boolean = False
        Try
            Dim place = (Await Task.Run(Function() Fetch(IpInfoUrl))).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            _citya = place(1)
            _countrya = place(2)
            tbPublicIP.Text = "Public IP: " & place(0) & vbCrLf & _citya & ", " & _countrya
            tbPublicIP2.Text = tbPublicIP.Text
            tbCity.Text = _citya
            tbCity2.Text = _citya
            City_label.Text = _citya
            Country_label.Text = _countrya
            lbCountry.Text = _countrya
            ' placeShown lets a weather failure keep the place already shown and blank only the
            ' weather.
            placeShown = True
            Dim weather = (Await Task.Run(Function() Fetch(String.Format(WeatherUrl, Uri.EscapeDataString(_citya))))).Trim().Split("|"c)
            _nowTemperaturea = weather(0)
            _Weatherdescriptiondataa = weather(1)
            _Humiditya = weather(2)
            lbNowDegree.Text = _nowTemperaturea
            lbNowDegree2.Text = _nowTemperaturea
            Weatherdescription.Text = _Weatherdescriptiondataa
            Weatherdescription2.Text = _Weatherdescriptiondataa & ", humidity " & _Humiditya
            Humidity.Text = _Humiditya
        Catch ex As Exception When TypeOf ex Is Net.WebException OrElse TypeOf ex Is IndexOutOfRangeException
            If Not placeShown Then
                tbPublicIP.Text = "Public IP: unavailable"
                tbPublicIP2.Text = tbPublicIP.Text
            End If
            lbNowDegree.Text = ""
            lbNowDegree2.Text = ""
            Humidity.Text = ""
            Weatherdescription.Text = "Unavailable"
            Weatherdescription2.Text = "Weather unavailable"
            LogError("Place or weather service: " & ex.Message, "Wx4Hb7Rn2", "")
        End Try
        Lastupdate.Text = Date.Now.ToString("HH:mm")
    End Sub

    ''' <summary>Reads the news feed (RSS) and shows its next item.</summary>
    Private Async Sub Timernews_Tick(sender As Object, e As EventArgs) Handles Timernews.Tick
        Dim items As List(Of XElement)
        Try
            ' At most the first 20 items are kept, matching the 20 news fields; a malformed feed
            ' is caught as XmlException.
            items = XDocument.Parse(Await Task.Run(Function() Fetch(NewsUrl))).Descendants("item").Take(20).ToList()
        Catch ex As Exception When TypeOf ex Is Net.WebException OrElse TypeOf ex Is Xml.XmlException
            latenews.Text = "News unavailable"
            latenews2.Text = latenews.Text
            LogError("News service: " & ex.Message, "Wx4Hb7Rn3", "")
            Return
        End Try
        ' An empty feed leaves the previous title and link in place.
        If items.Count = 0 Then Return
        ' Twenty empty strings are appended so that titles(0) to titles(19) exist even when the
        ' feed has fewer items; an item without a title element gives Nothing.
        Dim titles = items.Select(Function(i) CStr(i.Element("title"))).Concat(Enumerable.Repeat("", 20)).ToArray()
        news1 = titles(0) : news2 = titles(1) : news3 = titles(2) : news4 = titles(3) : news5 = titles(4)
        news6 = titles(5) : news7 = titles(6) : news8 = titles(7) : news9 = titles(8) : news10 = titles(9)
        news11 = titles(10) : news12 = titles(11) : news13 = titles(12) : news14 = titles(13) : news15 = titles(14)
        news16 = titles(15) : news17 = titles(16) : news18 = titles(17) : news19 = titles(18) : news20 = titles(19)
        newsLinks.Clear()
        newsLinks.AddRange(items.Select(Function(i) CStr(i.Element("link"))))
        ' Timer ticks advance round the items, while a direct call keeps the index but clamps it,
        ' so current 15 with a 10-item feed becomes 9. newsLinks has one entry per item, so the
        ' index is valid for both lists.
        current = If(sender Is Timernews, (current + 1) Mod items.Count, Math.Min(current, items.Count - 1))
        shownews = titles(current)
        newslink = newsLinks(current)
        latenews.Text = shownews
        latenews2.Text = shownews
    End Sub

    Private Sub Latenews_Click(sender As Object, e As EventArgs) Handles latenews.Click, clickhereformore.Click, clickhereformore2.Click
        ' In Visual Basic, Nothing compares equal to "", so an item without a link, or no item
        ' yet, opens nothing.
        If newslink <> "" Then OpenLink(newslink)
    End Sub
    ' ---- Updates ----

    ''' <summary>
    ''' Starts Updater.exe, beside Helper, with Helper's own path, and ends Helper so that the updater
    ''' can replace it.
    ''' </summary>
    Private Sub Checkupdatesbtn_Click(sender As Object, e As EventArgs) Handles Checkupdatesbtn.Click, Newversionnotify.Click
        Try
            ' The path is quoted so that the updater receives it as one argument even when it
            ' contains spaces; if Updater.exe cannot be started, Helper stays open.
            Process.Start(IO.Path.Combine(IO.Path.GetDirectoryName(exePath), "Updater.exe"), """" & exePath & """")
        Catch ex As ComponentModel.Win32Exception
            LogError("The updater could not be started: " & ex.Message, "Up8Vd5Mx1", "")
            Return
        End Try
        LogAction("Updater started.")
        NotifyIcon1.Visible = False
        ' Helper exits right after starting the updater, so its file is free to be replaced.
        Application.Exit()
    End Sub
End Class
