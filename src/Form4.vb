''' <summary>
''' An embedded browser form with a menu for history, refresh and two fixed start pages; switching
''' pages hides the browser behind labels until the page finishes loading. A progress bar appears
''' once navigation starts and disappears on completion. The current address can be sent to Form23.
''' </summary>
Public Class Form4

    Private Sub СпрятатьToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СпрятатьToolStripMenuItem.Click
        ' Hide keeps this form instance and its loaded page for reuse, unlike the Close item.
        Me.Hide()
    End Sub

    Private Sub НазадToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles НазадToolStripMenuItem.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub ВпередToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ВпередToolStripMenuItem.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub ОбновитьСтраницуToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОбновитьСтраницуToolStripMenuItem.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub ЗакрытьToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЗакрытьToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub ВключитьToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ВключитьToolStripMenuItem.Click
        ' Navigate returns before the page loads, so hiding the browser next still covers the
        ' whole load; DocumentCompleted shows it again.
        WebBrowser1.Navigate("http://www.dutchbrowse.info/browse.php?u=Oi8vb2Rub2tsYXNzbmlraS5ydQ%3D%3D&b=13")
        WebBrowser1.Hide()
        ВключитьToolStripMenuItem.Text = "Включить √"
        ОтключитьOffToolStripMenuItem.Text = "Отключить"
        Label1.Show()
        Panel1.Show()
    End Sub

    Private Sub ОтключитьOffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОтключитьOffToolStripMenuItem.Click
        ' Label2 plays the same covering role here that Label1 plays for the other item.
        WebBrowser1.Navigate("http://odnoklassniki.ru")
        Label2.Show()
        WebBrowser1.Hide()
        ВключитьToolStripMenuItem.Text = "Включить"
        ОтключитьOffToolStripMenuItem.Text = "Отключить √"
        Panel1.Hide()
    End Sub


    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ОтключитьOffToolStripMenuItem.Text = "Отключить √"
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Both labels are hidden because either mode may have shown one.
        Label1.Hide()
        Label2.Hide()
        ProgressBar1.Hide()
        WebBrowser1.Show()
    End Sub

    Private Sub ТекущаяСсылкаToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ТекущаяСсылкаToolStripMenuItem.Click
        Form23.Show()
        ' Reads Url directly, so a page must already have been navigated.
        Form23.TextBox1.Text = WebBrowser1.Url.ToString
    End Sub

    Private Sub WebBrowser1_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
        ' The maximum is set first so the range check below matches the bar's new limits.
        ProgressBar1.Maximum = CInt(e.MaximumProgress)
        ' Value outside 0..Maximum throws, so out-of-range reports such as -1 are skipped; e.g. 40
        ' of 100 sets Value to 40.
        If e.CurrentProgress >= 0 AndAlso e.CurrentProgress <= e.MaximumProgress Then
            ProgressBar1.Value = CInt(e.CurrentProgress)
        End If
    End Sub

    Private Sub WebBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        ' Navigated fires before content loads, so the bar shows here and is hidden again in
        ' DocumentCompleted.
        ProgressBar1.Show()
    End Sub
End Class
