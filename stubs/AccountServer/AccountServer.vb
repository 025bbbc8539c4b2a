' Stand-in for the product's account server (a licence server, so it always refuses): plain text
' over HTTP on this machine. It keeps the accounts' bookkeeping in accounts.txt and requests.txt in
' its data folder and answers every account Free, or Blacklisted when the ID is in blacklist.txt;
' it never answers a premium type and never awards premium days. It also stands for the info hub's
' outside services: the caller's public address and place (ipinfo, from places.txt), the weather
' of a city (weather/<city>?format=, from weather.txt) and a news feed (news, from news.txt); and
' it serves the latest Helper build, Helper.exe in its data folder, for the Updater.
' Run: mono AccountServer.exe [prefix, default http://127.0.0.1:8790/] [data folder, default ./data]
Imports System.Net

Module AccountServer
    Private dataDir As String
    Private ReadOnly random As New Random()

    ' One account: ID, own referral code, points, e-mail, referrer's code, premium days.
    Private Class Account
        Public Id, Code, Email, Referrer As String
        Public Points, PremiumDays As Integer
    End Class

    Sub Main(args As String())
        Dim prefix As String = If(args.Length > 0, args(0), "http://127.0.0.1:8790/")
        dataDir = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data"))
        Directory.CreateDirectory(dataDir)
        Dim listener As New HttpListener()
        listener.Prefixes.Add(prefix)
        listener.Start()
        Console.WriteLine("Account server stand-in on " & prefix & ", data in " & dataDir)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim status As Integer = 200
            Dim body As Byte()
            Try
                body = Handle(context.Request)
            Catch ex As FileNotFoundException
                status = 404
                body = Text.Encoding.UTF8.GetBytes("Not found")
            End Try
            If body Is Nothing Then
                status = 404
                body = Text.Encoding.UTF8.GetBytes("Not found")
            End If
            Console.WriteLine(Date.Now.ToString("HH:mm:ss") & " " & context.Request.Url.PathAndQuery & " -> " & status)
            context.Response.StatusCode = status
            context.Response.ContentLength64 = body.Length
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Loop
    End Sub

    Private Function Handle(request As HttpListenerRequest) As Byte()
        Dim action As String = request.Url.Segments.Last().Trim("/"c)
        Dim id As String = If(request.QueryString("id"), "")
        Dim answer As String
        Select Case action
            Case "ping"
                answer = "OK"
            Case "account"
                answer = AccountText(id)
            Case "email"
                answer = Update(id, Function(a, all)
                                        a.Email = request.QueryString("email")
                                        Return "OK"
                                    End Function)
            Case "convert"
                answer = Update(id, Function(a, all) Convert(a, request.QueryString("days")))
            Case "referral"
                answer = Update(id, Function(a, all) Refer(a, all, UCase(request.QueryString("code"))))
            Case "ipinfo"
                answer = PlaceOf(request.RemoteEndPoint.Address.ToString())
            Case "news"
                answer = NewsFeed()
            Case "Helper.exe"
                ' The latest Helper build, for the Updater.
                Return File.ReadAllBytes(Path.Combine(dataDir, "Helper.exe"))
            Case Else
                If request.Url.Segments.Length < 2 OrElse request.Url.Segments(request.Url.Segments.Length - 2) <> "weather/" Then Return Nothing
                answer = Weather(Uri.UnescapeDataString(action), If(request.QueryString("format"), "%t"))
                If answer Is Nothing Then Return Nothing
        End Select
        Return Text.Encoding.UTF8.GetBytes(answer)
    End Function

    ' The lines of a data file, each split at "|"; lines starting with # are comments.
    Private Function Rows(name As String) As IEnumerable(Of String())
        Return File.ReadAllLines(Path.Combine(dataDir, name)).Where(Function(l) l <> "" AndAlso Not l.StartsWith("#")).Select(Function(l) l.Split("|"c))
    End Function

    ' The caller's public address, city and country (places.txt: address|city|country), one a line.
    Private Function PlaceOf(address As String) As String
        Dim place = Rows("places.txt").FirstOrDefault(Function(r) r(0) = address)
        If place Is Nothing Then Return address & vbLf & "Unknown" & vbLf & "Unknown"
        Return String.Join(vbLf, place)
    End Function

    ' The weather of a city (weather.txt: city|temperature|condition|humidity) in the format asked:
    ' %t temperature, %C condition, %h humidity, anything else as it stands.
    Private Function Weather(city As String, format As String) As String
        Dim row = Rows("weather.txt").FirstOrDefault(Function(r) String.Equals(r(0), city, StringComparison.OrdinalIgnoreCase))
        If row Is Nothing Then Return Nothing
        Return format.Replace("%t", row(1)).Replace("%C", row(2)).Replace("%h", row(3))
    End Function

    ' An RSS feed of the items in news.txt (title|link).
    Private Function NewsFeed() As String
        Dim channel As New XElement("channel", New XElement("title", "World news"))
        For Each item In Rows("news.txt")
            channel.Add(New XElement("item", New XElement("title", item(0)), New XElement("link", item(1))))
        Next
        Return New XDocument(New XElement("rss", New XAttribute("version", "2.0"), channel)).ToString()
    End Function

    Private Function Product() As Dictionary(Of String, String)
        Return File.ReadAllLines(Path.Combine(dataDir, "product.txt")).Where(Function(l) l.Contains("=")).
            ToDictionary(Function(l) l.Substring(0, l.IndexOf("="c)), Function(l) l.Substring(l.IndexOf("="c) + 1))
    End Function

    Private Function Load() As List(Of Account)
        Dim file As String = Path.Combine(dataDir, "accounts.txt")
        If Not IO.File.Exists(file) Then Return New List(Of Account)
        Return IO.File.ReadAllLines(file).Where(Function(l) l <> "").Select(Function(l)
                                                                                 Dim f = l.Split("|"c)
                                                                                 Return New Account With {.Id = f(0), .Code = f(1), .Points = CInt(f(2)), .Email = f(3), .Referrer = f(4), .PremiumDays = CInt(f(5))}
                                                                             End Function).ToList()
    End Function

    Private Sub Save(accounts As List(Of Account))
        File.WriteAllLines(Path.Combine(dataDir, "accounts.txt"), accounts.Select(Function(a) String.Join("|", a.Id, a.Code, a.Points, a.Email, a.Referrer, a.PremiumDays)))
    End Sub

    Private Function NewCode(accounts As List(Of Account)) As String
        Const letters As String = "ABCDEFGHJKLMNPQRSTUVWXYZ23456789"
        Dim code As String
        Do
            code = New String(Enumerable.Range(0, 13).Select(Function(i) letters(random.Next(letters.Length))).ToArray())
        Loop While accounts.Any(Function(a) a.Code = code)
        Return code
    End Function

    Private Function AccountText(id As String) As String
        If id.Length <> 128 Then Return "Error: unknown ID"
        Dim accounts = Load()
        Dim account = accounts.FirstOrDefault(Function(a) a.Id = id)
        Dim isNew As Boolean = account Is Nothing
        If isNew Then
            account = New Account With {.Id = id, .Code = NewCode(accounts), .Email = "", .Referrer = ""}
            accounts.Add(account)
            Save(accounts)
        End If
        Dim blacklisted As Boolean = File.Exists(Path.Combine(dataDir, "blacklist.txt")) AndAlso
            File.ReadAllLines(Path.Combine(dataDir, "blacklist.txt")).Any(Function(l) l.Trim() = id)
        Dim lines As New List(Of String) From {
            "type=" & If(blacklisted, "Blacklisted", "Free"), "code=" & account.Code, "points=" & account.Points,
            "email=" & account.Email, "referrer=" & account.Referrer, "premiumdays=" & account.PremiumDays, "new=" & isNew}
        lines.AddRange(Product().Select(Function(p) p.Key & "=" & p.Value))
        Return String.Join(vbLf, lines)
    End Function

    ' Runs a change on a known account and saves it.
    Private Function Update(id As String, change As Func(Of Account, List(Of Account), String)) As String
        Dim accounts = Load()
        Dim account = accounts.FirstOrDefault(Function(a) a.Id = id)
        If account Is Nothing Then Return "Error: unknown ID"
        Dim answer As String = change(account, accounts)
        Save(accounts)
        Return answer
    End Function

    ' Records a request to turn points into premium days; awarding them is manual on the real server.
    Private Function Convert(account As Account, daysText As String) As String
        Dim days As Integer
        If Not Integer.TryParse(daysText, days) OrElse days < 1 Then Return "Error: not a number of days"
        If days > account.Points Then Return "Error: only " & account.Points & " points held"
        account.Points -= days
        File.AppendAllText(Path.Combine(dataDir, "requests.txt"), String.Join("|", account.Id, days, Date.Now.ToString("s")) & vbLf)
        Return "OK: " & days & " days requested"
    End Function

    Private Function Refer(account As Account, accounts As List(Of Account), code As String) As String
        Dim referrer = accounts.FirstOrDefault(Function(a) a.Code = code)
        If referrer Is Nothing OrElse referrer Is account Then Return "Error: not another account's code"
        If account.Referrer <> "" Then Return "Error: a referral code is registered already"
        Dim extra As Integer = CInt(Product()("extradays"))
        account.Referrer = code
        account.Points += extra
        referrer.Points += extra
        Return "OK: " & extra & " extra days for both"
    End Function
End Module
