''' <summary>What the main window does, through its own menus, buttons and tray, as a user uses them.</summary>
<Collection("App")>
Public Class MainWindowTests

    ''' <summary>
    ''' Reads the main browser's page text through OnUi, because the control may only be used on the
    ''' UI thread.
    ''' </summary>
    Private Shared Function Html(ByVal form As Form1) As String
        Return App.OnUi(Function() form.WebBrowser1.DocumentText)
    End Function

    ''' <summary>
    ''' Clicks on the UI thread and returns at once; it does not wait for a navigation the click
    ''' starts, so callers follow it with App.Loaded when the page matters.
    ''' </summary>
    Private Shared Sub Click(ByVal item As ToolStripItem)
        App.OnUi(Sub() item.PerformClick())
    End Sub

    <Fact>
    Public Sub StartOpensTheSitePageAndLoadsTheStatisticsAndMessages()
        ' Setting My.Forms default instances to Nothing disposes them, so App.Main builds a new
        ' Form1 and the whole start runs again, including the loading of the hidden Form8.
        App.OnUi(Sub()
                     App.Forms.Form1 = Nothing
                     App.Forms.Form8 = Nothing
                 End Sub)
        Dim form As Form1 = App.Main()
        ' WebBrowser2 loads apart from the main page, so it is waited for on its own before its
        ' text is read.
        App.Loaded(form.WebBrowser2)
        Assert.Equal("http://vkontakte.ru/", App.OnUi(Function() form.WebBrowser1.Url.ToString()))
        Assert.Contains("Посещений: ", App.OnUi(Function() form.WebBrowser2.DocumentText))
        ' Form8 loads its page at start even though its window stays hidden.
        Assert.Contains("id='new_messages'", App.OnUi(Function() App.Forms.Form8.WebBrowser1.DocumentText))
        Assert.False(App.OnUi(Function() App.Forms.Form8.Visible))
    End Sub

    <Fact>
    Public Sub UpdateBalloonOnlyWhenTheUpdatePageCountsANewerVersion()
        ' "2" stands for a newer version, "0" for none and "" for an empty count; only the first
        ' may set the balloon title.
        For Each versions In New String() {"2", "0", ""}
            App.Settings(New Dictionary(Of String, String) From {{"new_versions", versions}})
            ' Form1 is rebuilt each round, because the update check runs only when the window
            ' starts.
            App.OnUi(Sub() App.Forms.Form1 = Nothing)
            Dim form As Form1 = App.Main()
            Dim title As String = App.OnUi(Function() form.NotifyIcon1.BalloonTipTitle)
            If versions = "2" Then
                Assert.Equal("Вышла новая версия программы!!!", title)
            Else
                Assert.NotEqual("Вышла новая версия программы!!!", title)
            End If
        Next
        ' Without a way to the update page the window opens all the same, with no notice.
        App.Settings(New Dictionary(Of String, String) From {{"new_versions", "2"}, {"down", "evteza.ru"}})
        App.OnUi(Sub() App.Forms.Form1 = Nothing)
        ' The UI thread's error count is kept first, so the assertion below shows that the
        ' unreachable update page raised nothing through Application.ThreadException.
        Dim errors As Integer = App.Errors.Count
        Dim unreached As Form1 = App.Main()
        Assert.Equal(errors, App.Errors.Count)
        Assert.NotEqual("Вышла новая версия программы!!!", App.OnUi(Function() unreached.NotifyIcon1.BalloonTipTitle))
        ' The settings file is shared by every test in the App collection, so its defaults are
        ' written back before the next test.
        App.Settings(New Dictionary(Of String, String))
    End Sub

    <Fact>
    Public Sub PageReadingShowsIdAndCountsAndEnablesStatusesAndRereadsOnTheNextPage()
        Dim form As Form1 = App.Main()
        App.Go(form.WebBrowser1, "http://vkontakte.ru/")
        ' The id in the title comes from the page, and 7654321 is the settings file's default.
        Assert.Equal("Vkontakte Online 4.9 - Ваш ID: 7654321", App.OnUi(Function() form.Text))
        Assert.Equal({"Друзья: 31", "Друзья он-лайн: 5", "Группы: 8", "Записей на стене: 112"},
                     App.OnUi(Function() {form.Label1.Text, form.Label4.Text, form.Label5.Text, form.Label9.Text}))
        ' The six status items become enabled once a page of the site has been read.
        Assert.True(App.OnUi(Function() {form.НаМестеToolStripMenuItem, form.ЗанятToolStripMenuItem, form.ОтошелToolStripMenuItem,
                                         form.НеБеспокоитьToolStripMenuItem, form.КушаюToolStripMenuItem, form.НаРаботеToolStripMenuItem}.All(Function(item) item.Enabled)))
        ' Counts of other lengths: each is read from its own offset up to its own terminator.
        App.Settings(New Dictionary(Of String, String) From {{"friends", "1204"}, {"friends_online", "17"}, {"groups", "3"}, {"wall", "9"}})
        ' The settings change before the navigation, so the counts of 4, 2, 1 and 1 digits are
        ' only read from the freshly loaded page.
        App.Go(form.WebBrowser1, "http://vkontakte.ru/friend.php")
        Assert.Equal({"Друзья: 1204", "Друзья он-лайн: 17", "Группы: 3", "Записей на стене: 9"},
                     App.OnUi(Function() {form.Label1.Text, form.Label4.Text, form.Label5.Text, form.Label9.Text}))
        ' The labels already hold the new counts, so the defaults can be restored at once.
        App.Settings(New Dictionary(Of String, String))
        ' A page without the site's markers, as the first page before the hash is read: nothing is read
        ' from it, and the next page of the site reads everything again.
        App.OnUi(Sub() form.hash = "")
        App.Go(form.WebBrowser1, "http://odnoklassniki.ru/")
        ' After that page, the hash is still empty and each label holds only its prefix, so the
        ' counts from the earlier pages are gone.
        Assert.Equal({"", "Друзья: ", "Друзья он-лайн: ", "Группы: ", "Записей на стене: "},
                     App.OnUi(Function() {form.hash, form.Label1.Text, form.Label4.Text, form.Label5.Text, form.Label9.Text}))
        ' Back on the site, the counts and the hash come back from that page alone.
        App.Go(form.WebBrowser1, "http://vkontakte.ru/")
        Assert.Equal({"Друзья: 31", "Записей на стене: 112"}, App.OnUi(Function() {form.Label1.Text, form.Label9.Text}))
        Assert.NotEqual("", App.OnUi(Function() form.hash))
    End Sub

    <Fact>
    Public Sub CountsPanelOpensAndClosesAndTheClockRuns()
        Dim form As Form1 = App.Main()
        ' Opening the panel hides Button1 and shows Button2, and Button2 reverses both.
        App.OnUi(Sub() form.Button1.PerformClick())
        Assert.Equal({True, False, True}, App.OnUi(Function() {form.Panel1.Visible, form.Button1.Visible, form.Button2.Visible}))
        ' Label6 is filled by a timer, so it is polled until it holds a time in hh:mm:ss form
        ' rather than read once.
        App.WaitFor(Function() System.Text.RegularExpressions.Regex.IsMatch(form.Label6.Text, "^\d\d:\d\d:\d\d$"))
        App.OnUi(Sub() form.Button2.PerformClick())
        Assert.Equal({False, True, False}, App.OnUi(Function() {form.Panel1.Visible, form.Button1.Visible, form.Button2.Visible}))
    End Sub

    <Fact>
    Public Sub EveryStatusItemSetsItsStatusAndDeleteClearsIt()
        Dim form As Form1 = App.Main()
        App.Go(form.WebBrowser1, "http://vkontakte.ru/")
        ' The main and tray arrays are index-aligned; at index 4 and 5 the tray texts differ from
        ' the main ones, index 5 of the tray giving the same text as index 2.
        Dim main() As ToolStripItem = {form.НаМестеToolStripMenuItem, form.ЗанятToolStripMenuItem, form.ОтошелToolStripMenuItem, form.НеБеспокоитьToolStripMenuItem, form.КушаюToolStripMenuItem, form.НаРаботеToolStripMenuItem}
        Dim tray() As ToolStripItem = {form.НаМестеToolStripMenuItem1, form.ЗанятToolStripMenuItem1, form.ОтошелToolStripMenuItem1, form.НеБеспокоитьToolStripMenuItem1, form.КушаюToolStripMenuItem1, form.НаРаботеToolStripMenuItem1}
        Dim mainTexts() As String = {"Дома", "В университете", "На работе", "На отдыхе", "На вечеринке", "За трапезой"}
        Dim trayTexts() As String = {"Дома", "В университете", "На работе", "На отдыхе", "Кушаю", "На работе"}
        For i As Integer = 0 To 5
            For Each pair In {New KeyValuePair(Of ToolStripItem, String)(main(i), mainTexts(i)), New KeyValuePair(Of ToolStripItem, String)(tray(i), trayTexts(i))}
                ' Every click starts from a cleared status, so a status left by the previous click
                ' cannot satisfy the check.
                Click(form.УдалитьСтатусToolStripMenuItem1)
                App.Loaded(form.WebBrowser1)
                Click(pair.Key)
                App.Loaded(form.WebBrowser1)
                Assert.Contains("<div id='activity'>" & pair.Value & "</div>", Html(form))
            Next
        Next
        ' The loop only used the tray's delete item, so the main menu's delete item is checked
        ' here.
        Click(form.УдалитьСтатусToolStripMenuItem)
        App.Loaded(form.WebBrowser1)
        Assert.Contains("<div id='activity'></div>", Html(form))
        ' A request without the session's hash leaves the status as it is.
        Dim hash As String = App.OnUi(Function() form.hash)
        App.OnUi(Sub() form.hash = "0")
        Click(form.НаМестеToolStripMenuItem)
        App.Loaded(form.WebBrowser1)
        App.OnUi(Sub() form.hash = hash)
        Assert.Contains("<div id='activity'></div>", Html(form))
        ' With the site out of reach the status stays as it was, and so does the window.
        App.Settings(New Dictionary(Of String, String) From {{"down", "vkontakte.ru"}})
        ' The request goes out while the site is set as down, and the defaults are restored before
        ' the page is read back.
        Click(form.ЗанятToolStripMenuItem)
        App.Loaded(form.WebBrowser1)
        App.Settings(New Dictionary(Of String, String))
        App.Go(form.WebBrowser1, "http://vkontakte.ru/")
        Assert.Contains("<div id='activity'></div>", Html(form))
    End Sub

    <Fact>
    Public Sub OwnStatusFromForm18BecomesTheStatus()
        Dim form As Form1 = App.Main()
        App.Go(form.WebBrowser1, "http://vkontakte.ru/")
        ' Form18 takes the text; its button sends it through the main browser and hides Form18.
        Click(form.ВвестиСвойToolStripMenuItem)
        App.OnUi(Sub()
                     App.Forms.Form18.TextBox1.Text = "Пишу тесты"
                     App.Forms.Form18.Button1.PerformClick()
                 End Sub)
        App.Loaded(form.WebBrowser1)
        Assert.Contains("<div id='activity'>Пишу тесты</div>", Html(form))
        Assert.False(App.OnUi(Function() App.Forms.Form18.Visible))
        ' With the site out of reach the status stays as it was.
        App.Settings(New Dictionary(Of String, String) From {{"down", "vkontakte.ru"}})
        Click(form.ВвестиСвойToolStripMenuItem)
        ' With the site down, only the unchanged status is checked afterwards, not whether Form18
        ' hid.
        App.OnUi(Sub() App.Forms.Form18.Button1.PerformClick())
        App.Settings(New Dictionary(Of String, String))
        App.Go(form.WebBrowser1, "http://vkontakte.ru/")
        Assert.Contains("<div id='activity'>Пишу тесты</div>", Html(form))
    End Sub

    <Fact>
    Public Sub BackForwardAndRefreshMoveThroughHistoryWithTheProgressBarWhileLoading()
        Dim form As Form1 = App.Main()
        ' The handler keeps the bar's visibility at each Navigated event, so after both pages it
        ' holds the value from the second.
        Dim barWhileLoading As Boolean = False
        App.OnUi(Sub() AddHandler form.WebBrowser1.Navigated, Sub(sender, e) barWhileLoading = form.ProgressBar1.Visible)
        App.Go(form.WebBrowser1, "http://vkontakte.ru/friend.php")
        App.Go(form.WebBrowser1, "http://vkontakte.ru/mail.php")
        Assert.True(barWhileLoading)
        ' Once loading has finished the bar is hidden again.
        Assert.False(App.OnUi(Function() form.ProgressBar1.Visible))
        ' A browser reports -1 as the progress of a finished download.
        App.OnUi(Sub() GetType(WebBrowser).GetMethod("OnProgressChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.WebBrowser1, New Object() {New WebBrowserProgressChangedEventArgs(-1, 100)}))
        ' With current progress -1 and maximum 100, the bar ends at 100.
        Assert.Equal(100, App.OnUi(Function() form.ProgressBar1.Value))
        Click(form.BackToolStripMenuItem)
        App.Loaded(form.WebBrowser1)
        Assert.Equal("http://vkontakte.ru/friend.php", App.OnUi(Function() form.WebBrowser1.Url.ToString()))
        Click(form.ВпередToolStripMenuItem)
        App.Loaded(form.WebBrowser1)
        Assert.Equal("http://vkontakte.ru/mail.php", App.OnUi(Function() form.WebBrowser1.Url.ToString()))
        ' The count changes only in the settings, so "Друзья: 45" appears only if the refresh made
        ' the page be read again.
        App.Settings(New Dictionary(Of String, String) From {{"friends", "45"}})
        Click(form.ОбновитьToolStripMenuItem)
        App.Loaded(form.WebBrowser1)
        Assert.Equal("Друзья: 45", App.OnUi(Function() form.Label1.Text))
        App.Settings(New Dictionary(Of String, String))
    End Sub

    <Fact>
    Public Sub RefreshIntervalsMarkOneItemAndTheTimerReloadsThePage()
        Dim form As Form1 = App.Main()
        Dim items() As ToolStripItem = {form.ThirtySec, form.OneMinuta, form.ThreeMinut, form.FiveMinut, form.TenMinuta, form.RefreshOff}
        ' Five intervals match the five timed items; RefreshOff at index 5 has none, so for it
        ' only the disabled timer is checked.
        Dim intervals() As Integer = {30000, 60000, 180000, 300000, 600000}
        For i As Integer = 0 To 5
            Click(items(i))
            ' An item is marked when its text ends with " √"; for i = 2 the expected marks are
            ' false, false, true, false, false, false.
            Dim marked() As Boolean = App.OnUi(Function() items.Select(Function(item) item.Text.EndsWith(" √")).ToArray())
            Assert.Equal(Enumerable.Range(0, 6).Select(Function(j) j = i).ToArray(), marked)
            Assert.Equal(i < 5, App.OnUi(Function() form.Timer1.Enabled))
            If i < 5 Then Assert.Equal(intervals(i), App.OnUi(Function() form.Timer1.Interval))
        Next
        ' A tick reloads the page: shortened here so that it comes now.
        Click(form.ThirtySec)
        ' The new count is written before the timer is shortened, so the reload can only show 77
        ' if a tick read the page.
        App.Settings(New Dictionary(Of String, String) From {{"groups", "77"}})
        ' ThirtySec has just set 30000 ms; 200 ms brings the tick well within WaitFor's 15-second
        ' limit.
        App.OnUi(Sub() form.Timer1.Interval = 200)
        App.WaitFor(Function() form.Label5.Text = "Группы: 77")
        ' The timer is switched off and the defaults restored, so no later tick reloads the page
        ' during other tests.
        Click(form.RefreshOff)
        App.Settings(New Dictionary(Of String, String))
    End Sub

    <Fact>
    Public Sub AntiBossGoesThroughTheWebProxyAndBack()
        Dim form As Form1 = App.Main()
        ' The visibilities are read in the same UI call as the click, so they show the state while
        ' the page is loading: Panel5 and Label2 cover the browser.
        Dim whileLoading() As Boolean = App.OnUi(Function()
                                                     form.ВключитьToolStripMenuItem.PerformClick()
                                                     Return {form.WebBrowser1.Visible, form.Panel5.Visible, form.Label2.Visible}
                                                 End Function)
        Assert.Equal({False, True, True}, whileLoading)
        App.Loaded(form.WebBrowser1)
        Assert.StartsWith("http://www.dutchbrowse.info/browse.php", App.OnUi(Function() form.WebBrowser1.Url.ToString()))
        ' The page behind the proxy names the path it was asked for.
        Assert.Contains("<h1>/index.php</h1>", Html(form))
        Assert.Equal({True, False}, App.OnUi(Function() {form.WebBrowser1.Visible, form.Label2.Visible}))
        Assert.Equal({"Включить √", "Отключить"}, App.OnUi(Function() {form.ВключитьToolStripMenuItem.Text, form.ОтключитьToolStripMenuItem.Text}))
        whileLoading = App.OnUi(Function()
                                    ' Switching off covers the browser with Label3 only; Panel5
                                    ' stays hidden.
                                    form.ОтключитьToolStripMenuItem.PerformClick()
                                    Return {form.WebBrowser1.Visible, form.Panel5.Visible, form.Label3.Visible}
                                End Function)
        Assert.Equal({False, False, True}, whileLoading)
        App.Loaded(form.WebBrowser1)
        Assert.Equal("http://vkontakte.ru/", App.OnUi(Function() form.WebBrowser1.Url.ToString()))
        Assert.Equal({True, False}, App.OnUi(Function() {form.WebBrowser1.Visible, form.Label3.Visible}))
        Assert.Equal({"Включить", "Отключить √"}, App.OnUi(Function() {form.ВключитьToolStripMenuItem.Text, form.ОтключитьToolStripMenuItem.Text}))
    End Sub

    <Fact>
    Public Sub OfflineOpensTheFriendsPageAndWarns()
        Dim form As Form1 = App.Main()
        ' The click shows a modal box, which would block a waiting OnUi, so it is posted with
        ' Later and the box is answered from the test thread.
        App.Later(Sub() form.ВконтактеOfflineToolStripMenuItem1.PerformClick())
        Assert.StartsWith("ВНИМАНИЕ!", App.AnswerMessageBox("OK"))
        ' The page is waited for only after the box is closed.
        App.Loaded(form.WebBrowser1)
        Assert.Equal("http://vkontakte.ru/friend.php", App.OnUi(Function() form.WebBrowser1.Url.ToString()))
    End Sub

    <Fact>
    Public Sub ProxyItemExplainsItself()
        Dim form As Form1 = App.Main()
        ' Same pattern as above: the item only shows a box, which is closed with OK.
        App.Later(Sub() form.ProxyToolStripMenuItem.PerformClick())
        Assert.Contains("прокси", App.AnswerMessageBox("OK"))
    End Sub

    <Fact>
    Public Sub HideGoesToTheTrayAndOpenOrDoubleClickRestores()
        Dim form As Form1 = App.Main()
        ' Hiding leaves the form undisposed, so the same instance can be restored.
        Click(form.HideToolStripMenuItem)
        Assert.False(App.OnUi(Function() form.Visible))
        Click(form.OpenStripMenuItem1)
        Assert.Equal({True, True}, App.OnUi(Function() {form.Visible, form.WindowState = FormWindowState.Normal}))
        Click(form.HideToolStripMenuItem)
        ' A left-button MouseEventArgs with two clicks is raised through NotifyIcon's private
        ' raiser, as a double click on the tray icon.
        App.TrayEvent(form.NotifyIcon1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
        Assert.Equal({True, True}, App.OnUi(Function() {form.Visible, form.WindowState = FormWindowState.Normal}))
    End Sub

    <Fact>
    Public Sub ExitAsksFirstNoKeepsTheWindowYesCloses()
        ' Each exit item is taken through a function of the form, because each round needs a new
        ' Form1 once the previous one is disposed.
        For Each item In New Func(Of Form1, ToolStripItem)() {Function(f) f.ExitToolStripMenuItem1, Function(f) f.ExitToolStripMenuItem}
            Dim form As Form1 = App.Main()
            ' "No" must leave the window as it was; only the second click, answered "Yes", closes
            ' it.
            App.Later(Sub() item(form).PerformClick())
            Assert.Equal("Вы действительно хотите выйти?", App.AnswerMessageBox("No"))
            Assert.True(App.OnUi(Function() form.Visible))
            App.Later(Sub() item(form).PerformClick())
            App.AnswerMessageBox("Yes")
            ' Closing disposes Form1, so App.Main in the next round creates a new one.
            App.WaitFor(Function() form.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub NewMessagesBalloonOpensForm8AndTheNotificationItemsAgree()
        Dim form As Form1 = App.Main()
        Dim form8 As Form8 = App.OnUi(Function() App.Forms.Form8)
        ' Each of the four items sets the timer and both pairs of marks, and shows the button only while off.
        For Each item In {form.ОтключитьToolStripMenuItem1, form.ВключитьToolStripMenuItem2, form.ОтключитьToolStripMenuItem2, form.ВключитьToolStripMenuItem1}
            Click(item)
            Dim onNow As Boolean = item.Text.StartsWith("Включить")
            Assert.Equal(onNow, App.OnUi(Function() form8.Timer1.Enabled))
            Assert.Equal(If(onNow, {"Включить √", "Отключить", "Включить √", "Отключить"}, {"Включить", "Отключить √", "Включить", "Отключить √"}),
                         App.OnUi(Function() {form.ВключитьToolStripMenuItem1.Text, form.ОтключитьToolStripMenuItem1.Text, form.ВключитьToolStripMenuItem2.Text, form.ОтключитьToolStripMenuItem2.Text}))
            ' Form8 is shown only to read its button's visibility and is hidden again.
            App.OnUi(Sub() form8.Show())
            Assert.Equal(Not onNow, App.OnUi(Function() form8.Button1.Visible))
            App.OnUi(Sub() form8.Hide())
        Next
        ' Off: the button checks at once; a new count gives the balloon, and clicking it opens Form8.
        Click(form.ОтключитьToolStripMenuItem2)
        App.Settings(New Dictionary(Of String, String) From {{"new_messages", "3"}})
        ' The title is cleared first, so the wait below can only pass on a balloon set by this
        ' check.
        App.OnUi(Sub()
                     form.NotifyIcon1.BalloonTipTitle = ""
                     form8.Show()
                     form8.Button1.PerformClick()
                     form8.Hide()
                 End Sub)
        ' The balloon title is polled because the check runs asynchronously after the button is
        ' pressed.
        App.WaitFor(Function() form.NotifyIcon1.BalloonTipTitle = "Новые сообщения")
        Assert.Contains("3", App.OnUi(Function() form.NotifyIcon1.BalloonTipText))
        ' Clicking the balloon is raised through NotifyIcon's private raiser.
        App.TrayEvent(form.NotifyIcon1, "OnBalloonTipClicked", EventArgs.Empty)
        Assert.True(App.OnUi(Function() form8.Visible))
        ' The same count again: no new balloon.
        App.OnUi(Sub()
                     form.NotifyIcon1.BalloonTipTitle = ""
                     form8.Button1.PerformClick()
                 End Sub)
        ' Form8's browser is waited for, so the empty title is read after the check has finished.
        App.Loaded(form8.WebBrowser1)
        Assert.Equal("", App.OnUi(Function() form.NotifyIcon1.BalloonTipTitle))
        App.OnUi(Sub() form8.Hide())
        ' Notifications are turned back on and the defaults restored.
        Click(form.ВключитьToolStripMenuItem1)
        App.Settings(New Dictionary(Of String, String))
    End Sub

    <Fact>
    Public Sub CurrentLinkGoToUrlAndSearchOpenTheirAddresses()
        Dim form As Form1 = App.Main()
        App.Go(form.WebBrowser1, "http://vkontakte.ru/guests.php")
        Click(form.ТекущаяСсылкаToolStripMenuItem)
        Assert.Equal("http://vkontakte.ru/guests.php", App.OnUi(Function() App.Forms.Form23.TextBox1.Text))
        ' Form25's button sends its address to the main browser and hides Form25.
        Click(form.ПерейтиПоURLToolStripMenuItem)
        App.OnUi(Sub()
                     App.Forms.Form25.TextBox1.Text = "http://vkontakte.ru/rate.php"
                     App.Forms.Form25.Button1.PerformClick()
                 End Sub)
        App.Loaded(form.WebBrowser1)
        Assert.Equal("http://vkontakte.ru/rate.php", App.OnUi(Function() form.WebBrowser1.Url.ToString()))
        Assert.False(App.OnUi(Function() App.Forms.Form25.Visible))
        ' This item opens a fixed search address, with no input from the user.
        Click(form.ПоискЛюдейстарыйПоискToolStripMenuItem)
        App.Loaded(form.WebBrowser1)
        Assert.Equal("http://vkontakte.ru/search.php?act=mixed&56121", App.OnUi(Function() form.WebBrowser1.Url.ToString()))
    End Sub

    <Fact>
    Public Sub QuickLinksOpenEachPageForTheTypedId()
        Dim form As Form1 = App.Main()
        Click(form.БыстрыйДоступКСсылкамПоIDToolStripMenuItem)
        Dim form20 As Form20 = App.OnUi(Function() App.Forms.Form20)
        ' The id is typed once; each of the five buttons builds its own address from it, e.g.
        ' Button3 with 42 gives the photos page with id=42.
        App.OnUi(Sub() form20.TextBox1.Text = "42")
        Dim expected As New Dictionary(Of Button, String) From {{form20.Button1, "http://vkontakte.ru/id42"}, {form20.Button2, "http://vkontakte.ru/friend.php?id=42"},
            {form20.Button3, "http://vkontakte.ru/photos.php?id=42"}, {form20.Button4, "http://vkontakte.ru/audio.php?id=42"}, {form20.Button5, "http://vkontakte.ru/video.php?id=42"}}
        For Each pair In expected
            App.OnUi(Sub() pair.Key.PerformClick())
            App.Loaded(form.WebBrowser1)
            Assert.Equal(pair.Value, App.OnUi(Function() form.WebBrowser1.Url.ToString()))
        Next
        App.OnUi(Sub() form20.Hide())
    End Sub

    <Fact>
    Public Sub MyIdShowsTheIdReadFromThePage()
        Dim form As Form1 = App.Main()
        ' Form22 shows the id read from the page, the settings default 7654321.
        Click(form.МойIDToolStripMenuItem1)
        Assert.Equal("7654321", App.OnUi(Function() App.Forms.Form22.TextBox1.Text))
    End Sub

    <Fact>
    Public Sub LoginFormLogsInWithTheRightPasswordOnly()
        Dim form As Form1 = App.Main()
        Click(form.АвторизироватьсяЧерезФормуToolStripMenuItem)
        Dim form29 As Form29 = App.OnUi(Function() App.Forms.Form29)
        ' The cookie is taken before the login, so it can show whether a login happened.
        Dim before As String = App.OnUi(Function() form.WebBrowser1.Document.Cookie)
        App.OnUi(Sub()
                     form29.TextBox1.Text = "tester@example.com"
                     form29.TextBox2.Text = "wrong"
                     form29.Button1.PerformClick()
                 End Sub)
        App.Loaded(form.WebBrowser1)
        Assert.Contains("Неверный e-mail или пароль", Html(form))
        ' A wrong password leaves the cookie unchanged.
        Assert.Equal(before, App.OnUi(Function() form.WebBrowser1.Document.Cookie))
        App.OnUi(Sub()
                     form29.TextBox2.Text = "p@ss"
                     form29.Button1.PerformClick()
                 End Sub)
        App.Loaded(form.WebBrowser1)
        Assert.NotEqual(before, App.OnUi(Function() form.WebBrowser1.Document.Cookie))
        ' After the right login, a status request works: this item gives the fourth status text.
        Click(form.НеБеспокоитьToolStripMenuItem)
        App.Loaded(form.WebBrowser1)
        Assert.Contains("<div id='activity'>На отдыхе</div>", Html(form))
        App.OnUi(Sub() form29.Hide())
    End Sub

    <Fact>
    Public Sub EachPageWindowOpensFromItsMenuOnItsPage()
        Dim form As Form1 = App.Main()
        ' Each tuple pairs a menu item, a getter for the form it opens (read on the UI thread
        ' after the click) and a text expected in the window's address or page.
        Dim windows As New List(Of Tuple(Of ToolStripItem, Func(Of Form), String)) From {
            Tuple.Create(Of ToolStripItem, Func(Of Form), String)(form.МузыкаToolStripMenuItem, Function() App.Forms.Form3, "/audio.php"),
            Tuple.Create(Of ToolStripItem, Func(Of Form), String)(form.ВидеоToolStripMenuItem, Function() App.Forms.Form6, "/video.php"),
            Tuple.Create(Of ToolStripItem, Func(Of Form), String)(form.НарисоватьНаСтенеToolStripMenuItem, Function() App.Forms.Form7, "/graffiti.php"),
            Tuple.Create(Of ToolStripItem, Func(Of Form), String)(form.МоиДрузьяToolStripMenuItem, Function() App.Forms.Form9, "/friend.php"),
            Tuple.Create(Of ToolStripItem, Func(Of Form), String)(form.УзнатьРейтингToolStripMenuItem, Function() App.Forms.Form13, "/rate.php"),
            Tuple.Create(Of ToolStripItem, Func(Of Form), String)(form.ICQ2GoToolStripMenuItem2, Function() App.Forms.Form14, "www.icq.com"),
            Tuple.Create(Of ToolStripItem, Func(Of Form), String)(form.БаШорГToolStripMenuItem2, Function() App.Forms.Form15, "bash.org.ru"),
            Tuple.Create(Of ToolStripItem, Func(Of Form), String)(form.АватарОтAvatkaruToolStripMenuItem, Function() App.Forms.Form17, "avatka.ru"),
            Tuple.Create(Of ToolStripItem, Func(Of Form), String)(form.СменитьЯзыкНаСайтеToolStripMenuItem, Function() App.Forms.Form19, "/settings.php"),
            Tuple.Create(Of ToolStripItem, Func(Of Form), String)(form.ПриложениеToolStripMenuItem, Function() App.Forms.Form24, "/apps.php"),
            Tuple.Create(Of ToolStripItem, Func(Of Form), String)(form.АватарОтPixelsuruToolStripMenuItem, Function() App.Forms.Form30, "pixels.ru"),
            Tuple.Create(Of ToolStripItem, Func(Of Form), String)(form.АватарОтSuperavaruToolStripMenuItem, Function() App.Forms.Form31, "superava.ru"),
            Tuple.Create(Of ToolStripItem, Func(Of Form), String)(form.ОтметитьНаФотоToolStripMenuItem, Function() App.Forms.Form32, "/photos.php"),
            Tuple.Create(Of ToolStripItem, Func(Of Form), String)(form.МоиГостиToolStripMenuItem, Function() App.Forms.Form33, "/guests.php")}
        For Each window In windows
            Click(window.Item1)
            Dim page As Form = App.OnUi(window.Item2)
            ' Single requires exactly one WebBrowser among the form's direct controls and throws
            ' otherwise.
            Dim browser As WebBrowser = App.OnUi(Function() page.Controls.OfType(Of WebBrowser)().Single())
            App.Loaded(browser)
            Assert.True(App.OnUi(Function() page.Visible))
            ' Address and page text are joined, so the marker may appear in either of them.
            Assert.Contains(window.Item3, App.OnUi(Function() browser.Url.ToString() & browser.DocumentText))
            ' Closing disposes the window, so a later use of App.Forms gets a new instance.
            App.OnUi(Sub() page.Close())
        Next
    End Sub

    <Fact>
    Public Sub HelpAndAboutShowTheirText()
        Dim form As Form1 = App.Main()
        Click(form.СправкаToolStripMenuItem)
        Assert.Contains("трей", App.OnUi(Function() App.Forms.Form21.TextBox1.Text))
        Click(form.AboutToolStripMenuItem1)
        Dim about As AboutBox1 = App.OnUi(Function() App.Forms.AboutBox1)
        ' The version label is checked for its full text.
        Assert.Equal("Версия 4.9.0.0", App.OnUi(Function() about.LabelVersion.Text))
        ' OK closes the about box, and closing disposes it.
        App.OnUi(Sub() about.OKButton.PerformClick())
        Assert.True(App.OnUi(Function() about.IsDisposed))
        App.OnUi(Sub() App.Forms.Form21.Close())
    End Sub
End Class
