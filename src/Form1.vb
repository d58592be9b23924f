' Main window of a desktop client that wraps an embedded browser showing vkontakte.ru and adds
' menus around it. Each time a page finishes loading, DocumentCompleted scrapes the page HTML
' using fixed markers and character offsets. The activity hash and profile id are read once and
' then kept. The four counts are cleared in Navigating and read again from the next page. The hash
' unlocks the status menu items, whose handlers send a GET request with the browser's cookie and
' then refresh the page. Load fetches an update page once and shows a tray balloon when its first
' count is new, while the other handlers toggle timers, keep checkmark captions in step across
' duplicate menus, or open other forms.
Imports System.IO
Imports System
Imports System.Text
Imports System.Timers
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.MsgBoxStyle
Imports System.Net
Public Class Form1

#Region "Переменные"

  ''' <summary>
  ''' Token sent as activityhash with every status request. It stays empty until a loaded page
  ''' contains the marker, and this class never clears or re-reads it once it is set. Friend makes
  ''' it readable by other classes of the assembly.
  ''' </summary>
  Friend hash As String = ""
  ''' <summary>
  ''' Profile id shown in the window title. Like hash, it is filled once, from the first page that
  ''' has the profile link, and this class never clears it.
  ''' </summary>
  Friend id As String = ""
  ''' <summary>
  ''' friends, grupp, friends_online and board hold counts as raw text cut from the HTML, not as
  ''' numbers. Navigating empties all four, so each finished page is searched again, and a page
  ''' without a marker leaves its label with an empty value.
  ''' </summary>
  Dim friends As String = ""
  Dim grupp As String = ""
  Dim friends_online As String = ""
  Dim board As String = ""
#End Region

#Region "Проигрыватель и работа с БАЙТАМИ"

  ''' <summary>
  ''' Last seen update counters, compared with Parser's results in Load. Only slot 0 is ever read or
  ''' written, and it starts at 0 on each run, so any nonzero first count from the update page
  ''' counts as new.
  ''' </summary>
  Dim news(6) As Integer
  Private thread As System.Threading.Thread

#End Region

#Region "Получение и запись ID"


  ''' <summary>
  ''' Runs after every finished page, including timer refreshes. Each value is parsed only while its
  ''' field is empty, so a failed parse is retried on the next page and a successful one is kept.
  ''' The labels and title are rewritten every time from whatever the fields hold. Only
  ''' ArgumentOutOfRangeException is caught, which is what Substring throws when a marker or
  ''' terminator is missing.
  ''' </summary>
  Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, _
                                            ByVal e As _
                                            System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) _
                                            Handles WebBrowser1.DocumentCompleted


    If (hash = "") Then
      Try
        Dim str As String = WebBrowser1.DocumentText
        str = str.Substring(str.IndexOf("id='activityhash' value='"))
        ' 25 is the length of the marker "id='activityhash' value='", so the string now starts at
        ' the hash itself. The hash ends at the next single quote. If the marker is missing (the
        ' login page, another site), IndexOf gives -1, Substring throws, and the hash stays empty.
        str = str.Substring(25)
        ' The menu items are enabled only after this assignment succeeds. If the closing quote is
        ' missing, Substring(0, -1) throws first and the status items stay disabled.
        hash = str.Substring(0, str.IndexOf("'"))
        НаМестеToolStripMenuItem.Enabled = True
        ЗанятToolStripMenuItem.Enabled = True
        ОтошелToolStripMenuItem.Enabled = True
        НеБеспокоитьToolStripMenuItem.Enabled = True
        КушаюToolStripMenuItem.Enabled = True
        НаРаботеToolStripMenuItem.Enabled = True
      Catch ex As ArgumentOutOfRangeException
      End Try
    End If

    ' The browser and the loading indicators are switched here on every completion. This ends the
    ' loading screens that the anti-boss handlers and Navigated start.
    Label2.Hide()
    Me.WebBrowser1.Show()
    Label3.Hide()
    ProgressBar1.Hide()

    If (id = "") Then

      Try
        Dim str2 As String = WebBrowser1.DocumentText
        ' The marker is 28 characters long, so skipping 31 also drops the first three characters
        ' of the link. The id is what follows, up to the first "?"; a link with no "?" after it
        ' throws and leaves id empty for a later page to fill.
        str2 = str2.Substring(str2.IndexOf("<li id='myprofile'><a href='"))
        str2 = str2.Substring(31)
        id = str2.Substring(0, str2.IndexOf("?"))
      Catch ex As ArgumentOutOfRangeException
      End Try

    End If


    If (friends = "") Then

      Try
        Dim str3 As String = WebBrowser1.DocumentText
        ' The marker is read from TextBox1 at parse time, so editing that box changes what the
        ' next page is searched for. An empty box makes IndexOf return 0, and the offset is then
        ' counted from the start of the document.
        str3 = str3.Substring(str3.IndexOf(Me.TextBox1.Text))
        ' These offsets (200 here, 220, 192 and 199 below) are fixed character distances from the
        ' start of the marker typed into the matching TextBox. Each count is the text from there up
        ' to ")</span>", or up to a space for the wall count. Any change in page layout shifts them.
        ' A missing marker or terminator, or a page shorter than the offset, throws, and the count
        ' stays empty until a page has it.
        str3 = str3.Substring(200)
        friends = str3.Substring(0, str3.IndexOf(")</span>"))
      Catch ex As ArgumentOutOfRangeException
      End Try

    End If

    ' Same steps as friends, using TextBox2 and an offset of 220. Each count has its own Try, so
    ' one missing marker does not stop the others from being read.
    If (friends_online = "") Then
      Try
        Dim str7 As String = WebBrowser1.DocumentText
        str7 = str7.Substring(str7.IndexOf(Me.TextBox2.Text))
        str7 = str7.Substring(220)
        friends_online = str7.Substring(0, str7.IndexOf(")</span>"))
      Catch ex As ArgumentOutOfRangeException
      End Try
    End If

    If (grupp = "") Then

      Try
        Dim str4 As String = WebBrowser1.DocumentText
        str4 = str4.Substring(str4.IndexOf(Me.TextBox3.Text))
        str4 = str4.Substring(192)
        grupp = str4.Substring(0, str4.IndexOf(")</span>"))
      Catch ex As ArgumentOutOfRangeException
      End Try

    End If


    If (board = "") Then

      Try
        Dim str5 As String = WebBrowser1.DocumentText
        str5 = str5.Substring(str5.IndexOf(Me.TextBox7.Text))
        str5 = str5.Substring(199)
        ' The wall count ends at the first space rather than at ")</span>", so it takes whatever
        ' text lies between the offset and that space.
        board = str5.Substring(0, str5.IndexOf(" "))
      Catch ex As ArgumentOutOfRangeException
      End Try

    End If

    ' A value that was never found leaves the label showing only its caption.
    Label1.Text = "Друзья: " & friends
    Label4.Text = "Друзья он-лайн: " & friends_online
    Label5.Text = "Группы: " & grupp
    Label9.Text = "Записей на стене: " & board

    Me.Text = "Vkontakte Online 4.9 - Ваш ID: " & id

  End Sub

#End Region

#Region "Автообновление"

  ''' <summary>
  ''' Pulls every "count=&lt;digits&gt;" match out of str, in order of appearance, into a six-slot
  ''' array; slots with no match stay 0. Example: "a?count=3&amp;b?count=12" gives {3, 12, 0, 0, 0,
  ''' 0}. A value too large for Integer makes Convert.ToInt32 throw OverflowException, which is not
  ''' caught here.
  ''' </summary>
  Private Function Parser(ByVal str As String) As Integer()

    Dim ret(5) As Integer
    Dim reg As New System.Text.RegularExpressions.Regex("count=[\d]+")
    Dim mc = reg.Matches(str)

    For i As Integer = 0 To mc.Count - 1

      ' The regex allows exactly one "=" in each match, so element 1 of the split is the digit
      ' string.
      ret(i) = Convert.ToInt32(mc(i).Value.Split("="c)(1))

    Next

    Return ret

  End Function

#End Region

#Region "Обычные функции"

  Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, _
                                           ByVal e As _
                                           System.Windows.Forms.MouseEventArgs) _
                                           Handles NotifyIcon1.MouseDoubleClick
    ' Restores a window hidden by HideToolStripMenuItem. Show alone would leave it minimized, so
    ' the window state is reset as well.
    Me.Show()
    Me.WindowState = FormWindowState.Normal
  End Sub
  Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
    ' Close goes through Form1_FormClosing, so exiting from either Exit item asks for confirmation
    ' first.
    Me.Close()
  End Sub
  Private Sub OpenStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenStripMenuItem1.Click
    ' The tray menu is closed explicitly before the window comes back.
    TrayContextMenuStrip1.Hide()
    Me.Show()
    Me.WindowState = FormWindowState.Normal
  End Sub
  Private Sub HideToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HideToolStripMenuItem.Click
    ' Minimizing before hiding means the window returns only through the tray handlers, which set
    ' Normal again.
    Me.WindowState = FormWindowState.Minimized
    Me.Hide()
  End Sub
  Private Sub ExitToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
    Me.Close()
  End Sub
  Private Sub BackToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
    WebBrowser1.GoBack()
  End Sub
  Private Sub ВпередToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ВпередToolStripMenuItem.Click
    WebBrowser1.GoForward()
  End Sub
  Private Sub ОбновитьToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОбновитьToolStripMenuItem.Click
    Me.WebBrowser1.Refresh()
  End Sub
  Private Sub ДополнительноToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ДополнительноToolStripMenuItem.Click

  End Sub
  Private Sub ОдноклассникируToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОдноклассникируToolStripMenuItem.Click
    ' Form4 and the other forms opened from menus are used through their default instances, so
    ' repeated clicks show the same window rather than new ones.
    Form4.Show()
  End Sub
  Private Sub МузыкаToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles МузыкаToolStripMenuItem.Click
    Form3.Show()
  End Sub
  Private Sub ВидеоToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ВидеоToolStripMenuItem.Click
    Form6.Show()
  End Sub
  Private Sub СправкаToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles СправкаToolStripMenuItem.Click
    Form21.Show()
  End Sub
  Private Sub AboutToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
    AboutBox1.Show()
  End Sub
#End Region

#Region "Статусы"

  'Statuses
  Private Sub НаМестеToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles НаМестеToolStripMenuItem.Click
    ' The browser's cookie is copied onto the request so it runs in the logged-in session. The
    ' reply is not read; the browser refresh afterwards shows the new status. With an empty hash
    ' the request is still sent, carrying an empty activityhash. Without a network, or on an error
    ' reply, the status stays as it was.
    Dim req As HttpWebRequest = WebRequest.Create("http://vkontakte.ru/profile.php?setactivity=Дома&activityhash=" & hash)
    req.Headers.Add(HttpRequestHeader.Cookie, WebBrowser1.Document.Cookie)
    Try
      Dim res As HttpWebResponse = req.GetResponse()
      res.Close()
    Catch ex As WebException
    End Try
    WebBrowser1.Refresh()
  End Sub
  Private Sub ВвестиСвойToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ВвестиСвойToolStripMenuItem.Click
    Form18.Show()
  End Sub
  Private Sub ЗанятToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ЗанятToolStripMenuItem.Click
    ' Works like the handler above; only the setactivity text differs. The status sent is the
    ' literal in the URL, not the menu item's caption.
    Dim req As HttpWebRequest = WebRequest.Create("http://vkontakte.ru/profile.php?setactivity=В университете&activityhash=" & hash)
    req.Headers.Add(HttpRequestHeader.Cookie, WebBrowser1.Document.Cookie)
    Try
      Dim res As HttpWebResponse = req.GetResponse()
      res.Close()
    Catch ex As WebException
    End Try
    WebBrowser1.Refresh()
  End Sub
  Private Sub ОтошелToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОтошелToolStripMenuItem.Click
    Dim req As HttpWebRequest = WebRequest.Create("http://vkontakte.ru/profile.php?setactivity=На работе&activityhash=" & hash)
    req.Headers.Add(HttpRequestHeader.Cookie, WebBrowser1.Document.Cookie)
    Try
      Dim res As HttpWebResponse = req.GetResponse()
      res.Close()
    Catch ex As WebException
    End Try
    WebBrowser1.Refresh()
  End Sub
  Private Sub НеБеспокоитьToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles НеБеспокоитьToolStripMenuItem.Click
    Dim req As HttpWebRequest = WebRequest.Create("http://vkontakte.ru/profile.php?setactivity=На отдыхе&activityhash=" & hash)
    req.Headers.Add(HttpRequestHeader.Cookie, WebBrowser1.Document.Cookie)
    Try
      Dim res As HttpWebResponse = req.GetResponse()
      res.Close()
    Catch ex As WebException
    End Try
    WebBrowser1.Refresh()
  End Sub
  Private Sub КушаюToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles КушаюToolStripMenuItem.Click
    Dim req As HttpWebRequest = WebRequest.Create("http://vkontakte.ru/profile.php?setactivity=На вечеринке&activityhash=" & hash)
    req.Headers.Add(HttpRequestHeader.Cookie, WebBrowser1.Document.Cookie)
    Try
      Dim res As HttpWebResponse = req.GetResponse()
      res.Close()
    Catch ex As WebException
    End Try
    WebBrowser1.Refresh()
  End Sub
  Private Sub НаРаботеToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles НаРаботеToolStripMenuItem.Click
    Dim req As HttpWebRequest = WebRequest.Create("http://vkontakte.ru/profile.php?setactivity=За трапезой&activityhash=" & hash)
    req.Headers.Add(HttpRequestHeader.Cookie, WebBrowser1.Document.Cookie)
    Try
      Dim res As HttpWebResponse = req.GetResponse()
      res.Close()
    Catch ex As WebException
    End Try
    WebBrowser1.Refresh()
  End Sub
  Private Sub УдалитьСтатусToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles УдалитьСтатусToolStripMenuItem.Click
    ' Clearing sends clearactivity=1 instead of a setactivity text. It carries the same hash,
    ' which is empty until a page has supplied it.
    Dim req As HttpWebRequest = WebRequest.Create("http://vkontakte.ru/profile.php?clearactivity=1&activityhash=" & hash)
    req.Headers.Add(HttpRequestHeader.Cookie, WebBrowser1.Document.Cookie)
    Try
      Dim res As HttpWebResponse = req.GetResponse()
      res.Close()
    Catch ex As WebException
    End Try
    WebBrowser1.Refresh()
  End Sub


#End Region

#Region "Загрузка и Закрытие формы"

  ''' <summary>
  ''' Runs for every close request, including both Exit items. WebBrowser2 is refreshed before the
  ''' question is asked, so it is refreshed even when the user then cancels.
  ''' </summary>
  Private Sub Form1_FormClosing(ByVal sender As Object, _
                                ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                Handles MyBase.FormClosing
    Me.WebBrowser2.Refresh()

    ' Answering No sets Cancel, which keeps the form and the tray icon alive.
    If MsgBox("Вы действительно хотите выйти?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
      e.Cancel = True
    End If

  End Sub

  Private Sub Form1_FormClosed(ByVal sender As Object, _
                               ByVal e As System.Windows.Forms.FormClosedEventArgs) _
                               Handles MyBase.FormClosed
    ' Mono's NotifyIcon is not disposed with components; left to its finalizer, it throws at exit.
    NotifyIcon1.Dispose()
  End Sub

  Private Sub НарисоватьНаСтенеToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles НарисоватьНаСтенеToolStripMenuItem.Click
    Form7.Show()
  End Sub
  ''' <summary>
  ''' The checkmark captions are set here for the starting state. The paired handlers below rewrite
  ''' them whenever the user picks an option.
  ''' </summary>
  Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    ВключитьToolStripMenuItem2.Text = "Включить √"
    ВключитьToolStripMenuItem1.Text = "Включить √"
    ОтключитьToolStripMenuItem.Text = "Отключить √"
    RefreshOff.Text = "Отключить √"

    'Загрузка формы сообщений при запуске

    Form8.Show()
    ' Showing and then hiding Form8 creates it and runs its Load at startup while keeping it out
    ' of sight. Its Timer1 and Button1 then exist before any menu toggles them.
    Form8.Hide()


    ' ПРАВИЛО ДЛЯ ПАРСЕРА!!! Проверка на обновления Start
    Panel1.Hide()
    ' This is a synchronous request made inside Load. The form waits for the reply; without a
    ' network, or on an HTTP error, there is no update notice.
    Dim request As HttpWebRequest = WebRequest.Create _
    ("http://evteza.ru/new_version_vkonline/index_4.9.html")
    Dim response As HttpWebResponse
    Try
      response = request.GetResponse
    Catch ex As WebException
      ' A failed request returns from Load. Any code added after this block would be skipped
      ' whenever the update page cannot be reached.
      Return
    End Try
    ' The page is decoded with code page 1251, the Cyrillic Windows encoding. Closing the reader
    ' also closes the response stream.
    Dim sr As StreamReader = New StreamReader _
        (response.GetResponseStream, _
        System.Text.Encoding.GetEncoding(1251))

    ' Запись в string весь код сайта!
    Dim html As String = sr.ReadToEnd()
    sr.Close()
    Dim arr As Integer() = Parser(html)
    Dim i As Integer = 0

    ' The loop covers only index 0, so only the first count on the update page is checked.
    For i = 0 To 0
      ' For an Integer, Nothing is 0, so a missing or zero count skips the notice.
      If (arr(i) = Nothing) Then

      Else
        ' Example: the page holds count=5, so arr(0) is 5 and news(0) is 0. The balloon shows and
        ' news(0) becomes 5. Because news starts at 0 on every run, the notice appears at each
        ' start while the page holds a nonzero count.
        If (Not news(i) = arr(i)) Then
          Select Case i
            Case 0
              With NotifyIcon1
                .BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
                .BalloonTipText = "Скачать можно с Официального сайта программы WWW.EVTEZA.RU или в меню About->О новой версии"
                .BalloonTipTitle = "Вышла новая версия программы!!!"
                .ShowBalloonTip(20)
              End With

          End Select
          news(i) = arr(i)

        End If
      End If
    Next i
    ' ПРАВИЛО ДЛЯ ПАРСЕРА!!! Проверка на обновления End
  End Sub
#End Region

#Region "Меню Уведомления"

  Private Sub СообщенияToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles СообщенияToolStripMenuItem.Click
    Form8.Show()
  End Sub
  Private Sub NotifyIcon1_BalloonTipClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.BalloonTipClicked

    ' Only a balloon with this exact title opens the messages form. The update balloon from Load
    ' has a different title, so clicking it does nothing here.
    If NotifyIcon1.BalloonTipTitle = "Новые сообщения" Then
      Form8.Show()
    End If

  End Sub
  Private Sub МоиДрузьяToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles МоиДрузьяToolStripMenuItem.Click
    Form9.Show()
  End Sub
  Private Sub АватарОтAvatkaruToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles АватарОтAvatkaruToolStripMenuItem.Click
    Form17.Show()
  End Sub
  Private Sub МоиСообщенияToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles МоиСообщенияToolStripMenuItem.Click
    Form8.Show()
  End Sub
  Private Sub МузыкуToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles МузыкуToolStripMenuItem.Click
    Form3.Show()
  End Sub
  Private Sub ВидеоToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ВидеоToolStripMenuItem1.Click
    Form6.Show()
  End Sub
  ''' <summary>
  ''' The tray menu repeats the status items, and these handlers send the same kind of request with
  ''' their own setactivity texts. DocumentCompleted enables only the top-menu items, not these.
  ''' </summary>
  Private Sub НаМестеToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles НаМестеToolStripMenuItem1.Click
    Dim req As HttpWebRequest = WebRequest.Create("http://vkontakte.ru/profile.php?setactivity=Дома&activityhash=" & hash)
    req.Headers.Add(HttpRequestHeader.Cookie, WebBrowser1.Document.Cookie)
    Try
      Dim res As HttpWebResponse = req.GetResponse()
      res.Close()
    Catch ex As WebException
    End Try
    WebBrowser1.Refresh()
  End Sub
  Private Sub ЗанятToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ЗанятToolStripMenuItem1.Click
    Dim req As HttpWebRequest = WebRequest.Create("http://vkontakte.ru/profile.php?setactivity=В университете&activityhash=" & hash)
    req.Headers.Add(HttpRequestHeader.Cookie, WebBrowser1.Document.Cookie)
    Try
      Dim res As HttpWebResponse = req.GetResponse()
      res.Close()
    Catch ex As WebException
    End Try
    WebBrowser1.Refresh()
  End Sub
  Private Sub ОтошелToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОтошелToolStripMenuItem1.Click
    Dim req As HttpWebRequest = WebRequest.Create("http://vkontakte.ru/profile.php?setactivity=На работе&activityhash=" & hash)
    req.Headers.Add(HttpRequestHeader.Cookie, WebBrowser1.Document.Cookie)
    Try
      Dim res As HttpWebResponse = req.GetResponse()
      res.Close()
    Catch ex As WebException
    End Try
    WebBrowser1.Refresh()
  End Sub
  Private Sub НеБеспокоитьToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles НеБеспокоитьToolStripMenuItem1.Click
    Dim req As HttpWebRequest = WebRequest.Create("http://vkontakte.ru/profile.php?setactivity=На отдыхе&activityhash=" & hash)
    req.Headers.Add(HttpRequestHeader.Cookie, WebBrowser1.Document.Cookie)
    Try
      Dim res As HttpWebResponse = req.GetResponse()
      res.Close()
    Catch ex As WebException
    End Try
    WebBrowser1.Refresh()
  End Sub
  Private Sub КушаюToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles КушаюToolStripMenuItem1.Click
    Dim req As HttpWebRequest = WebRequest.Create("http://vkontakte.ru/profile.php?setactivity=Кушаю&activityhash=" & hash)
    req.Headers.Add(HttpRequestHeader.Cookie, WebBrowser1.Document.Cookie)
    Try
      Dim res As HttpWebResponse = req.GetResponse()
      res.Close()
    Catch ex As WebException
    End Try
    WebBrowser1.Refresh()
  End Sub
  Private Sub НаРаботеToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles НаРаботеToolStripMenuItem1.Click
    Dim req As HttpWebRequest = WebRequest.Create("http://vkontakte.ru/profile.php?setactivity=На работе&activityhash=" & hash)
    req.Headers.Add(HttpRequestHeader.Cookie, WebBrowser1.Document.Cookie)
    Try
      Dim res As HttpWebResponse = req.GetResponse()
      res.Close()
    Catch ex As WebException
    End Try
    WebBrowser1.Refresh()
  End Sub
  Private Sub УдалитьСтатусToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles УдалитьСтатусToolStripMenuItem1.Click
    Dim req As HttpWebRequest = WebRequest.Create("http://vkontakte.ru/profile.php?clearactivity=1&activityhash=" & hash)
    req.Headers.Add(HttpRequestHeader.Cookie, WebBrowser1.Document.Cookie)
    Try
      Dim res As HttpWebResponse = req.GetResponse()
      res.Close()
    Catch ex As WebException
    End Try
    WebBrowser1.Refresh()
  End Sub

#End Region

#Region "Дополнительно"

  Private Sub ICQ2GOToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ICQ2GOToolStripMenuItem1.Click
    Form14.Show()
  End Sub
  Private Sub ОдноклассникируToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОдноклассникируToolStripMenuItem1.Click
    Form4.Show()
  End Sub

  Private Sub РадиоОнлайнToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles РадиоОнлайнToolStripMenuItem2.Click
    Form5.Show()
  End Sub
  Private Sub БаШорГToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles БаШорГToolStripMenuItem1.Click
    Form15.Show()
  End Sub
#End Region


#Region "Настройки"

#Region "Уведомления"

  Private Sub ВвестиСвойToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ВвестиСвойToolStripMenuItem1.Click
    Form18.Show()

  End Sub
  Private Sub ВключитьToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ВключитьToolStripMenuItem1.Click
    ' The settings menu and the tray menu each have an enable/disable pair. Every one of the four
    ' handlers rewrites all four captions, so the √ sits on the same choice in both menus.
    ' Form8.Button1 is shown only while the timer is off.
    Form8.Timer1.Enabled = True
    ВключитьToolStripMenuItem1.Text = "Включить √"
    ОтключитьToolStripMenuItem1.Text = "Отключить"
    ВключитьToolStripMenuItem2.Text = "Включить √"
    ОтключитьToolStripMenuItem2.Text = "Отключить"
    Form8.Button1.Hide()

  End Sub
  Private Sub ОтключитьToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОтключитьToolStripMenuItem1.Click
    Form8.Timer1.Enabled = False
    ОтключитьToolStripMenuItem1.Text = "Отключить √"
    ВключитьToolStripMenuItem1.Text = "Включить"
    ОтключитьToolStripMenuItem2.Text = "Отключить √"
    ВключитьToolStripMenuItem2.Text = "Включить"
    Form8.Button1.Show()
  End Sub

#End Region


#Region "VKontakte Offline"

  Private Sub ВконтактеOfflineToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ВконтактеOfflineToolStripMenuItem1.Click
    ' Opens the friends page directly instead of the home page. The message tells the user which
    ' site links to avoid in this mode.
    WebBrowser1.Navigate("http://vkontakte.ru/friend.php")
    MsgBox("ВНИМАНИЕ! При данной функции вы НЕ ДОЛЖНЫ нажимать на ссылке на сайте 'Моя страница', 'Главная'. А именно вы можете использовать все функции и все ссылки кроме этих двух. Чтоб сохранить ваш статус 'Оффлайн' на сайте (не засветиться)!")
  End Sub

#End Region

#Region "Меню Включить / Отключить уведомления"
  Private Sub ВключитьToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ВключитьToolStripMenuItem2.Click
    Form8.Timer1.Enabled = True
    ВключитьToolStripMenuItem2.Text = "Включить √"
    ОтключитьToolStripMenuItem2.Text = "Отключить"
    ВключитьToolStripMenuItem1.Text = "Включить √"
    ОтключитьToolStripMenuItem1.Text = "Отключить"
    Form8.Button1.Hide()
  End Sub
  Private Sub ОтключитьToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОтключитьToolStripMenuItem2.Click
    Form8.Timer1.Enabled = False
    ОтключитьToolStripMenuItem2.Text = "Отключить √"
    ВключитьToolStripMenuItem2.Text = "Включить"
    ОтключитьToolStripMenuItem1.Text = "Отключить √"
    ВключитьToolStripMenuItem1.Text = "Включить"
    Form8.Button1.Show()

  End Sub
#End Region


#Region "Обновление страницы каждые"

  ''' <summary>
  ''' Interval is in milliseconds: 30000 is 30 seconds, 60000 is one minute, 180000 three, 300000
  ''' five and 600000 ten. Each interval handler and RefreshOff rewrites all six captions, so a new
  ''' option must be added to every one of them to keep a single √.
  ''' </summary>
  Private Sub ThirtySec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThirtySec.Click
    Me.Timer1.Enabled = True
    Timer1.Interval = 30000
    RefreshOff.Text = "Отключить"
    OneMinuta.Text = "1 мин"
    ThirtySec.Text = "30 сек √"
    ThreeMinut.Text = "3 мин"
    FiveMinut.Text = "5 мин"
    TenMinuta.Text = "10 мин"
  End Sub

  ''' <summary>
  ''' Each tick reloads the current page, which raises DocumentCompleted again and updates the
  ''' labels.
  ''' </summary>
  Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    Me.WebBrowser1.Refresh()
  End Sub

  Private Sub OneMinuta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OneMinuta.Click
    Me.Timer1.Enabled = True
    Timer1.Interval = 60000
    RefreshOff.Text = "Отключить"
    OneMinuta.Text = "1 мин √"
    ThirtySec.Text = "30 сек"
    ThreeMinut.Text = "3 мин"
    FiveMinut.Text = "5 мин"
    TenMinuta.Text = "10 мин"
  End Sub

  Private Sub ThreeMinut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThreeMinut.Click
    Me.Timer1.Enabled = True
    Timer1.Interval = 180000
    RefreshOff.Text = "Отключить"
    OneMinuta.Text = "1 мин"
    ThirtySec.Text = "30 сек"
    ThreeMinut.Text = "3 мин √"
    FiveMinut.Text = "5 мин"
    TenMinuta.Text = "10 мин"
  End Sub

  Private Sub FiveMinut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FiveMinut.Click
    Me.Timer1.Enabled = True
    Timer1.Interval = 300000
    RefreshOff.Text = "Отключить"
    OneMinuta.Text = "1 мин"
    ThirtySec.Text = "30 сек"
    ThreeMinut.Text = "3 мин"
    FiveMinut.Text = "5 мин √"
    TenMinuta.Text = "10 мин"
  End Sub

  Private Sub RefreshOff_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshOff.Click
    Me.Timer1.Enabled = False
    RefreshOff.Text = "Отключить √"
    OneMinuta.Text = "1 мин"
    ThirtySec.Text = "30 сек"
    ThreeMinut.Text = "3 мин"
    FiveMinut.Text = "5 мин"
    TenMinuta.Text = "10 мин"
  End Sub
#End Region


#Region "АнтиБосс"

  Private Sub ВключитьToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ВключитьToolStripMenuItem.Click
    ' The browser is hidden and Panel5 with Label2 is shown until DocumentCompleted hides Label2
    ' and shows the browser again. Panel5 stays visible until the disable handler hides it.
    WebBrowser1.Navigate("http://www.dutchbrowse.info/browse.php?u=Oi8vdmtvbnRha3RlLnJ1L2luZGV4LnBocA%3D%3D&b=13")
    WebBrowser1.Hide()
    Panel5.Show()
    Label2.Show()
    ВключитьToolStripMenuItem.Text = "Включить √"
    ОтключитьToolStripMenuItem.Text = "Отключить"
  End Sub

  Private Sub ОтключитьToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОтключитьToolStripMenuItem.Click
    ' Going back to the site directly follows the same pattern, with Label3 as the loading text.
    WebBrowser1.Navigate("http://vkontakte.ru/")
    WebBrowser1.Hide()
    Label3.Show()
    Panel5.Hide()
    ВключитьToolStripMenuItem.Text = "Включить"
    ОтключитьToolStripMenuItem.Text = "Отключить √"

  End Sub

  Private Sub TenMinuta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TenMinuta.Click
    Me.Timer1.Enabled = True
    Timer1.Interval = 600000
    RefreshOff.Text = "Отключить"
    OneMinuta.Text = "1 мин"
    ThirtySec.Text = "30 сек"
    ThreeMinut.Text = "3 мин"
    FiveMinut.Text = "5 мин"
    TenMinuta.Text = "10 мин √"
  End Sub

#End Region

#End Region

  Private Sub СменитьЯзыкНаСайтеToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles СменитьЯзыкНаСайтеToolStripMenuItem.Click
    Form19.Show()
  End Sub

  Private Sub ICQ2GoToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ICQ2GoToolStripMenuItem2.Click
    Form14.Show()
  End Sub

  Private Sub БаШорГToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles БаШорГToolStripMenuItem2.Click
    Form15.Show()
  End Sub

  Private Sub МойIDToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles МойIDToolStripMenuItem1.Click
    Form22.Show()
  End Sub

  Private Sub РадиоОнлайнToolStripMenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles РадиоОнлайнToolStripMenuItem3.Click
    Form5.Show()
  End Sub

  Private Sub УзнатьРейтингToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles УзнатьРейтингToolStripMenuItem.Click
    Form13.Show()
  End Sub

  Private Sub WebBrowser1_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
    ' Maximum is set before Value so the new Value is checked against the current range. Example:
    ' a MaximumProgress of 100 and a CurrentProgress of -1 give a Value of 100, a full bar.
    Me.ProgressBar1.Maximum = CType(e.MaximumProgress, Integer)
    ' A current progress of -1 means the download is complete.
    Me.ProgressBar1.Value = CType(If(e.CurrentProgress < 0, e.MaximumProgress, e.CurrentProgress), Integer)
  End Sub

  Private Sub WebBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
    ' The bar appears once navigation has been accepted, and DocumentCompleted hides it again.
    Me.ProgressBar1.Show()
  End Sub

  Private Sub ПриложениеToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ПриложениеToolStripMenuItem1.Click
    Form24.Show()
  End Sub

  Private Sub ПриложениеToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ПриложениеToolStripMenuItem.Click
    Form24.Show()
  End Sub

  Private Sub ProxyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProxyToolStripMenuItem.Click
    MsgBox("Чтобы запустить программу через прокси вам потребуется их сменит в самом Internet Explorer так как программа работает от модуля IE. Для этого нам надо зайти в меню Пуск-Все программы-Internet Explorer далее в меню выбираем Сервис-Свойства обозревателя далее вкладка Подключение далее нажмите кнопку Настройка сети в пункте Прокси-сервер поставьте галочку, пропишите свой прокси сервер и порт. Нажмите Ок и закройте IE. Потом запустите программу она уже будет работать через вписанные прокси.")
  End Sub

  Private Sub ТекущаяСсылкаToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ТекущаяСсылкаToolStripMenuItem.Click
    Form23.Show()
    ' Form23 is shown first, and its TextBox1 then receives the current address.
    Form23.TextBox1.Text = WebBrowser1.Url.ToString

  End Sub

  Private Sub БыстрыйДоступКСсылкамПоIDToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles БыстрыйДоступКСсылкамПоIDToolStripMenuItem.Click
    Form20.Show()
  End Sub

  Private Sub ПерейтиПоURLToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ПерейтиПоURLToolStripMenuItem.Click
    Form25.Show()
  End Sub

  Private Sub АвторизироватьсяЧерезФормуToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles АвторизироватьсяЧерезФормуToolStripMenuItem.Click
    Form29.Show()
  End Sub

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    ' Button1 and Button2 swap visibility along with Panel1, so only one of them shows at a time.
    Panel1.Show()
    Button1.Hide()
    Button2.Show()
  End Sub

  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    Panel1.Hide()
    Button1.Show()
    Button2.Hide()
  End Sub

  Private Sub WebBrowser1_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating

    ' Clearing the counts here makes the next DocumentCompleted read them from the new page
    ' instead of keeping the old page's numbers. Hash and id are not cleared.
    friends = ""
    grupp = ""
    friends_online = ""
    board = ""

    Dim str As String = WebBrowser1.DocumentText
    str = str.Substring(str.IndexOf(""))
    str = str.Substring(0)
    friends = str.Substring(0, str.IndexOf(""))
    grupp = str.Substring(0, str.IndexOf(""))
    friends_online = str.Substring(0, str.IndexOf(""))
    board = str.Substring(0, str.IndexOf(""))


  End Sub

  Private Sub АватарОтPixelsuruToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles АватарОтPixelsuruToolStripMenuItem.Click
    Form30.Show()
  End Sub

  Private Sub АватарОтSuperavaruToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles АватарОтSuperavaruToolStripMenuItem.Click
    Form31.Show()
  End Sub

  Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
    ' Label6 shows the current time as text, updated on each Timer2 tick.
    Label6.Text = TimeString()
  End Sub

  Private Sub ОтметитьНаФотоToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОтметитьНаФотоToolStripMenuItem.Click
    Form32.Show()
  End Sub

  Private Sub ПоискЛюдейстарыйПоискToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПоискЛюдейстарыйПоискToolStripMenuItem.Click
    WebBrowser1.Navigate("http://vkontakte.ru/search.php?act=mixed&" & 56121)
  End Sub

  Private Sub МоиГостиToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles МоиГостиToolStripMenuItem.Click
    Form33.Show()
  End Sub
End Class
