Public Class Form18

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Sent as Form1's status items send theirs: Form1's hash and its browser's cookie.
        Dim req As Net.HttpWebRequest = Net.WebRequest.Create("http://vkontakte.ru/profile.php?setactivity=" & TextBox1.Text & "&activityhash=" & Form1.hash)
        req.Headers.Add(Net.HttpRequestHeader.Cookie, Form1.WebBrowser1.Document.Cookie)
        Try
            Dim res As Net.HttpWebResponse = req.GetResponse()
            res.Close()
        Catch ex As Net.WebException
        End Try
        Form1.WebBrowser1.Refresh()
        Me.Hide()
    End Sub
End Class
