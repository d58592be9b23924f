''' <summary>
''' Sends the main form's browser (Form1.WebBrowser1) to a vkontakte.ru page for the user ID typed
''' into TextBox1. Button1 opens the profile, and Buttons 2 to 5 open the friends, photos, audio and
''' video lists. The text goes into the address exactly as typed. The form stays open afterwards, so
''' several pages can be opened for one ID.
''' </summary>
Public Class Form20

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.WebBrowser1.Navigate("http://vkontakte.ru/id" & TextBox1.Text)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.WebBrowser1.Navigate("http://vkontakte.ru/friend.php?id=" & TextBox1.Text)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form1.WebBrowser1.Navigate("http://vkontakte.ru/photos.php?id=" & TextBox1.Text)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Form1.WebBrowser1.Navigate("http://vkontakte.ru/audio.php?id=" & TextBox1.Text)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Form1.WebBrowser1.Navigate("http://vkontakte.ru/video.php?id=" & TextBox1.Text)
    End Sub
End Class
