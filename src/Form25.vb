''' <summary>
''' Sends the main form's browser to the typed address, then hides.
''' </summary>
Public Class Form25

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.WebBrowser1.Navigate(TextBox1.Text)
        Me.Hide()
    End Sub
End Class
