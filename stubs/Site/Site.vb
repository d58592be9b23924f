' STAND-IN for the web sites that the program talks to. It is an HTTP proxy on this machine
' (http_proxy=http://127.0.0.1:PORT) that answers for the hosts the program names, from the data
' in a settings file (such as settings.txt beside this file) and from the
' state it keeps while it runs: sessions, the status and the statistics counter.
'   Site.exe PORT SETTINGS
Module Site

    Dim settingsPath As String
    ReadOnly sessions As New HashSet(Of String)
    ReadOnly hash As String = Guid.NewGuid().ToString("N").Substring(0, 18)
    Dim status As String = ""
    Dim visits As Integer = 0

    Sub Main(ByVal args() As String)
        settingsPath = args(1)
        ' Mono's HttpListener answers proxy requests (GET http://host/path) only with the * prefix.
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://*:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Site stand-in on port " & args(0))
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Dim reply As Reply = Answer(context.Request.Url, context.Request.Headers("Cookie"))
                Dim res As HttpListenerResponse = context.Response
                res.StatusCode = reply.Code
                res.ContentType = reply.ContentType
                If reply.Cookie IsNot Nothing Then res.AppendHeader("Set-Cookie", reply.Cookie)
                res.ContentLength64 = reply.Body.Length
                res.OutputStream.Write(reply.Body, 0, reply.Body.Length)
                res.Close()
            Catch ex As Exception
                Console.WriteLine(ex)
                context.Response.Abort()
            End Try
        Loop
    End Sub

    Class Reply
        Public Code As Integer = 200
        Public ContentType As String = "text/html; charset=utf-8"
        Public Cookie As String
        Public Body As Byte()

        Sub New(ByVal html As String)
            Body = Encoding.UTF8.GetBytes(html)
        End Sub
    End Class

    Function Settings() As Dictionary(Of String, String)
        Dim values As New Dictionary(Of String, String)
        For Each line As String In IO.File.ReadAllLines(settingsPath)
            Dim pair() As String = line.Split(New Char() {"="c}, 2)
            If pair.Length = 2 AndAlso Not line.StartsWith("#") Then values(pair(0).Trim()) = pair(1).Trim()
        Next
        Return values
    End Function

    Function Answer(ByVal url As Uri, ByVal cookie As String) As Reply
        Dim query As Specialized.NameValueCollection = Web.HttpUtility.ParseQueryString(url.Query)
        Dim data As Dictionary(Of String, String) = Settings()
        Dim down As String = Nothing
        data.TryGetValue("down", down)
        ' The hosts in "down" are answered as if no way led to them.
        Select Case If(If(down, "").Split(","c).Contains(url.Host), "", url.Host)
            Case "vkontakte.ru"
                Return SocialSite(url, query, cookie, data)
            Case "evteza.ru"
                Return UpdateSite(url, data)
            Case "www.dutchbrowse.info", "dutchbrowse.info"
                ' A web proxy: u is the base64 of "://host/path", and that page comes from here too.
                Dim target As String = Encoding.UTF8.GetString(Convert.FromBase64String(query("u")))
                Return Answer(New Uri("http" & target), cookie)
            Case "odnoklassniki.ru", "www.icq.com", "bash.org.ru", "avatka.ru", "pixels.ru", "superava.ru"
                ' These hosts answer every path with a placeholder page that only names the host
                ' and the requested path. None of the real sites' content or links is imitated.
                Return New Reply(Page(url.Host, "<h1>" & url.Host & "</h1><p>" & Web.HttpUtility.HtmlEncode(url.PathAndQuery) & "</p>"))
            Case "radiostream.akado.ru", "www.silver.ru", "www.d-j.ru", "101.ru", "radiovkontakte.ru"
                ' The playlist's stream address points back at this same host under /stream/, so
                ' fetching it returns another playlist and never audio. For example,
                ' /stream/europaplus_128 has no extension, so it gets the .m3u form again.
                Return Playlist(url, query)
        End Select
        ' A host not listed here is never fetched from the network. It gets a 502 page, even
        ' though the real host could be reached through an ordinary proxy.
        Dim reply As New Reply(Page("502", "<h1>502 Bad Gateway</h1><p>" & url.Host & " is not served here.</p>"))
        reply.Code = 502
        Return reply
    End Function

    Function Page(ByVal title As String, ByVal body As String) As String
        Return "<html><head><meta charset='utf-8'><title>" & title & "</title></head><body>" & body & "</body></html>"
    End Function

#Region "vkontakte.ru"

    Function SocialSite(ByVal url As Uri, ByVal query As Specialized.NameValueCollection, ByVal cookie As String, ByVal data As Dictionary(Of String, String)) As Reply
        Dim session As String = Text.RegularExpressions.Regex.Match(If(cookie, ""), "remixsid=(\w+)").Groups(1).Value
        Dim known As Boolean = sessions.Contains(session)
        Dim newSession As String = Nothing
        Dim path As String = url.AbsolutePath
        Dim content As String = ""
        If Not known Then newSession = NewSessionId() ' a remembered login
        Select Case path
            Case "/profile.php"
                If query("setactivity") IsNot Nothing OrElse query("clearactivity") IsNot Nothing Then
                    If Not known Then
                        content = "<p class='error'>Статус не изменен: нет сессии.</p>"
                    ElseIf query("activityhash") <> hash Then
                        content = "<p class='error'>Статус не изменен: неверный activityhash.</p>"
                    Else
                        status = If(query("clearactivity") = "1", "", query("setactivity"))
                    End If
                End If
            Case "/login.php"
                If query("email") = data("email") AndAlso query("pass") = data("pass") Then
                    newSession = NewSessionId()
                    path = "/profile.php"
                Else
                    content = "<div id='error'>Неверный e-mail или пароль.</div><form action='/login.php'>E-mail: <input name='email'> Пароль: <input name='pass' type='password'></form>"
                End If
        End Select
        If path = "/" OrElse path = "/index.php" OrElse path = "/profile.php" OrElse path.StartsWith("/id") Then
            content &= "<div id='activity'>" & Web.HttpUtility.HtmlEncode(status) & "</div>"
        End If
        Dim reply As New Reply(Page("В Контакте | " & path, Frame(data) & "<div id='content'><h1>" & path & "</h1>" & content & "</div>"))
        If newSession IsNot Nothing Then reply.Cookie = "remixsid=" & newSession & "; path=/"
        Return reply
    End Function

    Function NewSessionId() As String
        Dim id As String = Guid.NewGuid().ToString("N")
        sessions.Add(id)
        Return id
    End Function

    ''' <summary>
    ''' The site's frame with the left menu. Form1 reads each count a fixed number of characters
    ''' after the start of its menu text (the markers in Form1.resx): 200, 220, 192 and 199.
    ''' </summary>
    Function Frame(ByVal data As Dictionary(Of String, String)) As String
        Return "<input type='hidden' id='activityhash' value='" & hash & "'>" &
            "<ul id='nav'><li id='myprofile'><a href='/id" & data("id") & "?ref=menu'>Моя Страница</a></li>" &
            MenuItem("Мои Друзья", "/friend.php", 200, data("friends") & ")</span>") &
            MenuItem("Друзья на сайте", "/friend.php?act=online", 220, data("friends_online") & ")</span>") &
            MenuItem("Мои Группы", "/groups.php", 192, data("groups") & ")</span>") &
            MenuItem("Моя Стена", "/wall.php", 199, data("wall") & " записей</span>") &
            "<li><a href='/mail.php'>Мои Сообщения</a> <span id='new_messages'>" & data("new_messages") & "</span></li></ul>"
    End Function

    Function MenuItem(ByVal text As String, ByVal href As String, ByVal offset As Integer, ByVal count As String) As String
        Dim head As String = text & "</a>"
        Dim open As String = "<span class='count'>" & If(count.EndsWith(")</span>"), "(", "")
        Return "<li><a href='" & href & "'>" & head & New String(" "c, offset - head.Length - open.Length) & open & count & "</li>"
    End Function

#End Region

    Function UpdateSite(ByVal url As Uri, ByVal data As Dictionary(Of String, String)) As Reply
        Dim reply As Reply
        If url.AbsolutePath = "/new_version_vkonline/index_4.9.html" Then
            reply = New Reply("")
            reply.ContentType = "text/html; charset=windows-1251"
            reply.Body = Encoding.GetEncoding(1251).GetBytes(Page("Обновления", "Новых версий: count=" & data("new_versions")).Replace("utf-8", "windows-1251"))
        ElseIf url.AbsolutePath = "/statistic_soft/1/" Then
            visits += 1
            reply = New Reply(Page("Статистика", "Посещений: " & visits))
        Else
            reply = New Reply(Page("404", "Нет такой страницы."))
            reply.Code = 404
        End If
        Return reply
    End Function

    ''' <summary>
    ''' A one-entry playlist (.pls or .m3u, as the path asks) naming the station and the bitrate
    ''' that the request gives: station/stream or uid/bit in the query, else the file name
    ''' ("europaplus_128.m3u", "128.m3u").
    ''' </summary>
    Function Playlist(ByVal url As Uri, ByVal query As Specialized.NameValueCollection) As Reply
        Dim file As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(IO.Path.GetFileNameWithoutExtension(url.AbsolutePath), "^(.*?)_?(\d*)$")
        Dim station As String = If(query("station"), If(query("uid"), If(file.Groups(1).Value <> "", file.Groups(1).Value, url.Host)))
        Dim bitrate As String = If(query("stream"), If(query("bit"), file.Groups(2).Value))
        Dim title As String = station & " " & bitrate & " kbps"
        Dim stream As String = "http://" & url.Authority & "/stream/" & station & "_" & bitrate
        Dim reply As Reply
        If url.AbsolutePath.EndsWith(".pls") Then
            reply = New Reply("[playlist]" & vbLf & "NumberOfEntries=1" & vbLf & "File1=" & stream & vbLf & "Title1=" & title & vbLf & "Length1=-1" & vbLf & "Version=2" & vbLf)
            reply.ContentType = "audio/x-scpls"
        Else
            reply = New Reply("#EXTM3U" & vbLf & "#EXTINF:-1," & title & vbLf & stream & vbLf)
            reply.ContentType = "audio/x-mpegurl"
        End If
        Return reply
    End Function

End Module
