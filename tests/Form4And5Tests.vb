''' <summary>The second site's window (Form4) and the radio window (Form5), opened from the main window.</summary>
<Collection("App")>
Public Class Form4And5Tests

    ''' <summary>
    ''' Builds one Form4 history step by step, so Back and Forward only land where asserted because
    ''' the pages were loaded in this order: the second site's page, then the proxied page, then the
    ''' page after switching the proxy off.
    ''' </summary>
    <Fact>
    Public Sub SecondSiteMovesThroughItsHistoryAntiBossHidesAndCloses()
        Dim main As Form1 = App.Main()
        App.OnUi(Sub() main.ОдноклассникируToolStripMenuItem.PerformClick())
        Dim form As Form4 = App.OnUi(Function() App.Forms.Form4)
        App.Loaded(form.WebBrowser1)
        Assert.Contains("<h1>odnoklassniki.ru</h1>", App.OnUi(Function() form.WebBrowser1.DocumentText))
        ' The visibilities are read in the same UI-thread call as the click, before the message
        ' loop runs again, so they show the window while the page is loading; a separate OnUi call
        ' could already see the finished state.
        Dim whileLoading() As Boolean = App.OnUi(Function()
                                                     form.ВключитьToolStripMenuItem.PerformClick()
                                                     Return {form.WebBrowser1.Visible, form.Label1.Visible, form.Panel1.Visible}
                                                 End Function)
        Assert.Equal({False, True, True}, whileLoading)
        ' Once the proxied page has finished, the browser is visible again and Label1 is hidden.
        App.Loaded(form.WebBrowser1)
        Assert.StartsWith("http://www.dutchbrowse.info/", App.OnUi(Function() form.WebBrowser1.Url.ToString()))
        Assert.Equal({True, False}, App.OnUi(Function() {form.WebBrowser1.Visible, form.Label1.Visible}))
        Assert.Equal({"Включить √", "Отключить"}, App.OnUi(Function() {form.ВключитьToolStripMenuItem.Text, form.ОтключитьOffToolStripMenuItem.Text}))
        ' The same pattern for switching off: Label2 rather than Label1 covers the loading, and
        ' Panel1 is hidden while it does.
        whileLoading = App.OnUi(Function()
                                    form.ОтключитьOffToolStripMenuItem.PerformClick()
                                    Return {form.WebBrowser1.Visible, form.Label2.Visible, form.Panel1.Visible}
                                End Function)
        Assert.Equal({False, True, False}, whileLoading)
        App.Loaded(form.WebBrowser1)
        Assert.Equal({True, False}, App.OnUi(Function() {form.WebBrowser1.Visible, form.Label2.Visible}))
        Assert.Equal({"Включить", "Отключить √"}, App.OnUi(Function() {form.ВключитьToolStripMenuItem.Text, form.ОтключитьOffToolStripMenuItem.Text}))
        ' Back from the page loaded after switching off returns to the proxied page, and Forward
        ' goes to the second site's page again.
        App.OnUi(Sub() form.НазадToolStripMenuItem.PerformClick())
        App.Loaded(form.WebBrowser1)
        Assert.StartsWith("http://www.dutchbrowse.info/", App.OnUi(Function() form.WebBrowser1.Url.ToString()))
        App.OnUi(Sub() form.ВпередToolStripMenuItem.PerformClick())
        App.Loaded(form.WebBrowser1)
        Assert.Equal("http://odnoklassniki.ru/", App.OnUi(Function() form.WebBrowser1.Url.ToString()))
        App.OnUi(Sub() form.ОбновитьСтраницуToolStripMenuItem.PerformClick())
        App.Loaded(form.WebBrowser1)
        Assert.Equal("http://odnoklassniki.ru/", App.OnUi(Function() form.WebBrowser1.Url.ToString()))
        ' Form23's box receives the address the browser currently shows.
        App.OnUi(Sub() form.ТекущаяСсылкаToolStripMenuItem.PerformClick())
        Assert.Equal("http://odnoklassniki.ru/", App.OnUi(Function() App.Forms.Form23.TextBox1.Text))
        App.OnUi(Sub() form.СпрятатьToolStripMenuItem.PerformClick())
        Assert.False(App.OnUi(Function() form.Visible))
        ' Form4 is shown again so that its close item acts on a visible window; after that it is
        ' disposed, and App.Forms.Form4 gives a new instance on its next use.
        App.OnUi(Sub()
                     form.Show()
                     form.ЗакрытьToolStripMenuItem.PerformClick()
                 End Sub)
        Assert.True(App.OnUi(Function() form.IsDisposed))
    End Sub

    ''' <summary>
    ''' Each station button loads a playlist into Form5's own browser, checked by one line from the
    ''' playlist that button should fetch.
    ''' </summary>
    <Fact>
    Public Sub StationButtonsFetchTheirOwnPlaylists()
        Dim main As Form1 = App.Main()
        App.OnUi(Sub() main.РадиоОнлайнToolStripMenuItem2.PerformClick())
        Dim form As Form5 = App.OnUi(Function() App.Forms.Form5)
        Dim playlists As New Dictionary(Of Button, String) From {
            {form.Button1, "#EXTINF:-1,radioyunost 128 kbps"}, {form.Button16, "#EXTINF:-1,www.silver.ru 48 kbps"},
            {form.Button13, "#EXTINF:-1,europa_plus 64 kbps"}, {form.Button12, "#EXTINF:-1,55921 32 kbps"},
            {form.Button33, "Title1=listen  kbps"}}
        ' Each click is waited for before its page is read, so the previous station's playlist
        ' cannot be mistaken for the current one.
        For Each pair In playlists
            App.OnUi(Sub() pair.Key.PerformClick())
            App.Loaded(form.WebBrowser1)
            Assert.Contains(pair.Value, App.OnUi(Function() form.WebBrowser1.DocumentText))
        Next
        App.OnUi(Sub() form.Close())
    End Sub
End Class
