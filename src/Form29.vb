Public Class Form29

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Mono's WebBrowser drops post data, so the login goes in the query string. The site's new
        ' session cookie stays in the browser, where the status requests take it from.
        Form1.WebBrowser1.Navigate("http://vkontakte.ru/login.php?email=" & Uri.EscapeDataString(TextBox1.Text) & "&pass=" & Uri.EscapeDataString(TextBox2.Text))
    End Sub
End Class
