#Disable Warning BC40000 ' Type or member is obsolete
Imports System.ComponentModel
Imports System.Management
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Helper
    Inherits Form
    ''' <summary>
    ''' pInputs is passed ByRef as one structure, so nInputs must be 1. cbSize must be the
    ''' marshalled size of that structure, or the call injects nothing and returns 0. The return
    ''' value is the number of events actually inserted.
    ''' </summary>
    Private Declare Function SendInput Lib "user32.dll" (ByVal nInputs As Integer, ByRef pInputs As INPUT_TYPE, ByVal cbSize As Integer) As Integer
    Public _hwid As String
    ReadOnly appData As String
    ReadOnly exePath As String
    ReadOnly teamspath As String
    ReadOnly skypepath As String
    ReadOnly zoompath As String
    ReadOnly systemtime As String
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

    ''' <summary>
    ''' This is the type value that marks an INPUT structure as mouse input for SendInput.
    ''' </summary>
    Const INPUT_MOUSE As Integer = 0
    ''' <summary>
    ''' Without the absolute flag, dx and dy are relative motion in mickeys, not screen pixels, and
    ''' they can be scaled by mouse acceleration.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="mouse_event")>
    Private Shared Sub Mouse_event(ByVal dwFlags As UInt32, ByVal dx As Int32, ByVal dy As Int32, ByVal dwData As UInt32, ByVal dwExtraInfo As Int32)
    End Sub
    ''' <summary>
    ''' With SetLastError set, Marshal.GetLastWin32Error gives the cause of a False result. It must
    ''' be read before any other API call overwrites it.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SetCursorPos", SetLastError:=True)>
    Private Shared Function SetCursorPos(ByVal x As Int32, ByVal y As Int32) As Boolean
    End Function
    ''' <summary>
    ''' Point has two Int32 fields in X, Y order, which matches the Win32 POINT layout this call
    ''' fills.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="GetCursorPos")>
    Private Shared Function GetCursorPos(ByRef lpPoint As Point) As Boolean
    End Function
    ''' <summary>
    ''' This 32-bit millisecond count wraps to zero after 2^32 ms, about 49.7 days of uptime. UInt32
    ''' subtraction across the wrap raises OverflowException in VB unless it is done in a wider type
    ''' or with overflow checks off.
    ''' </summary>
    <DllImport("kernel32.dll")>
    Private Shared Function GetTickCount() As UInt32
    End Function
    ''' <summary>
    ''' This is the relative-move flag for mouse_event and for the dwFlags of a mouse INPUT.
    ''' </summary>
    Public Const MOUSEEVENTF_MOVE As Integer = &H1
    Private rand As Random
    Private previousPos As Point
    ''' <summary>
    ''' Sending this message with HT_CAPTION makes Windows treat a press on a client control as a
    ''' press on the title bar. This is what lets a form without a caption be dragged.
    ''' ReleaseCapture has to run first so the control gives up the mouse.
    ''' </summary>
    Public Const WM_NCLBUTTONDOWN As Integer = &HA1
    Public Const HT_CAPTION As Integer = &H2

    Private lastUptime As TimeSpan
    Private currentUptime As TimeSpan
    Private lastWakeCheckTime As Date
    Private isTrackingConfigChanges As Boolean
    Private isUpdatingTrackedConfig As Boolean
    Private savedTrackedConfigState As String

    Friend WithEvents Atimer As Timer
    Friend WithEvents Timer2 As Timer
    ''' <summary>
    ''' This is the information level passed to CallNtPowerInformation. For it, the output buffer
    ''' receives the current execution-state flags as a 32-bit value.
    ''' </summary>
    Private Const SystemExecutionState As Integer = &H10


    ''' <summary>
    ''' wParam and lParam are declared as 32-bit Integer here, so this overload only suits messages
    ''' whose parameters fit in 32 bits.
    ''' </summary>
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

    ''' <summary>
    ''' LASTINPUTINFO.cbSize must be set to the structure size before this call, or the call fails.
    ''' dwTime is a 32-bit tick count in milliseconds, so compare it with GetTickCount, not
    ''' GetTickCount64. The idle time is GetTickCount minus dwTime, taken modulo 2^32. For example,
    ''' now 100 and last input 4294967246 give 150 ms.
    ''' </summary>
    <DllImport("user32.dll")>
    Private Shared Function GetLastInputInfo(ByRef plii As LASTINPUTINFO) As Boolean
    End Function
    ''' <summary>
    ''' This is the 64-bit counterpart of GetTickCount. It does not wrap in practice, so it is the
    ''' one to use for uptime spans.
    ''' </summary>
    <DllImport("kernel32.dll")>
    Private Shared Function GetTickCount64() As ULong
    End Function

    ''' <summary>
    ''' The flags apply only to the calling thread and last while that thread keeps them set. A call
    ''' without ES_CONTINUOUS only resets the idle timers once. The return value is the previous
    ''' state, or zero on failure.
    ''' </summary>
    Private Declare Auto Function SetThreadExecutionState Lib "kernel32.dll" (ByVal esFlags As EXECUTION_STATE) As EXECUTION_STATE

    ''' <summary>
    ''' The buffers are raw pointers, so the caller allocates and frees the unmanaged memory. The
    ''' return value is an NTSTATUS, where zero means success.
    ''' </summary>
    Private Declare Function CallNtPowerInformation Lib "powrprof.dll" (ByVal InformationLevel As Integer,
                                                                ByVal lpInputBuffer As IntPtr,
                                                                ByVal nInputBufferSize As Integer,
                                                                ByVal lpOutputBuffer As IntPtr,
                                                                ByVal nOutputBufferSize As Integer) As Integer


    ''' <summary>
    ''' These are the nCmdShow values for ShowWindow. A constant without As takes the Integer type
    ''' of its literal.
    ''' </summary>
    Public Const SW_HIDE = 0
    Public Const SW_SHOWNORMAL = 1
    Public Const SW_SHOWMINIMIZED = 2
    Public Const SW_SHOWMAXIMIZED = 3
    Public Const SW_SHOWNOACTIVATE = 4
    Public Const SW_SHOW = 5
    Private randomizedBeginTime As String
    Private randomizedEndTime As String
    Private isRandomizedTimeSet As Boolean
    Private LastRecalculationDate As DateTime
    Private hasTurnedOn As Boolean
    Private hasTurnedOff As Boolean

    ''' <summary>
    ''' ReadOnly fields can be assigned only in their declaration or in a constructor of this class.
    ''' </summary>
    ReadOnly Cpuusage As System.Diagnostics.PerformanceCounter
    Private os As String
    Private myToolTip As ToolTip
    Dim tooltips As ToolTip
    Private allowupdate As Boolean
    Private startupshutup As String


    ''' <summary>
    ''' lpvParam is declared as String, so this declaration only fits actions whose parameter is a
    ''' text pointer. fuWinIni selects whether the change is saved to the user profile and
    ''' broadcast.
    ''' </summary>
    Private Declare Auto Function SystemParametersInfo Lib "user32" Alias "SystemParametersInfo" (ByVal uAction As Integer, ByVal uParam As Integer,
                                                                                     ByVal lpvParam As String, ByVal fuWinIni As Integer) As Integer

    ''' <summary>
    ''' A flags value of 0 sends a key press. Each press needs a matching call with KEYEVENTF_KEYUP,
    ''' or the key stays logically held down.
    ''' </summary>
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
    Dim countDownTime As TimeSpan
    Dim countDownTime1 As TimeSpan
    Dim countDownTime2 As TimeSpan
    Dim countDownWatch As Stopwatch
    ReadOnly countDownWatch1 As Stopwatch
    Dim countDownWatch2 As Stopwatch

    Dim Hours As Integer
    Dim Minutes As Integer
    Dim current As Integer
    ReadOnly ImgList As ImageList
    <DllImport("User32.dll", EntryPoint:="ShowWindow", SetLastError:=True)>
    Public Shared Function ShowWindow(ByVal hWnd As IntPtr, ByVal nShowCmd As Integer) As Boolean
    End Function

    Private ReadOnly ramCounter As Object
    ''' <summary>
    ''' This is the wide-character SendMessage with pointer-sized parameters, so it keeps full
    ''' wParam and lParam values in a 64-bit process.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessageW")>
    Public Shared Function SendMessageW(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function
    ''' <summary>
    ''' WM_APPCOMMAND carries the command in the high word of lParam. APPCOMMAND_VOLUME_MUTE is 8,
    ''' and 8 shifted left by 16 bits gives &amp;H80000. Passing the plain 8 would be read as
    ''' command 0.
    ''' </summary>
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
    Private email As String

    Private components As System.ComponentModel.IContainer
    Friend WithEvents chkEnableWakeUp As CheckBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents versaolabelletter As Label
    Friend WithEvents DebugBox As CheckBox
    Friend WithEvents clear_log_btn As Label
    Friend WithEvents ChecksystemWakeup As Timer
End Class
