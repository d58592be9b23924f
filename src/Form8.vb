''' <summary>
''' Messages window. It is loaded hidden at startup, reloads the messages page on each Timer1 tick
''' (or on Button1 while the timer is off) and shows a tray balloon when the page names a new count.
''' </summary>
Public Class Form8

    Dim last As Integer = 0

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        WebBrowser1.Refresh()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Dim m = System.Text.RegularExpressions.Regex.Match(WebBrowser1.DocumentText, "id='new_messages'>(\d+)<")
        If Not m.Success Then Return
        Dim count As Integer = CInt(m.Groups(1).Value)
        ' The balloon title is the one Form1.NotifyIcon1_BalloonTipClicked checks before it opens
        ' this form.
        If count > 0 AndAlso count <> last Then
            With Form1.NotifyIcon1
                .BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
                .BalloonTipTitle = "Новые сообщения"
                .BalloonTipText = "Новых сообщений: " & count
                .ShowBalloonTip(20)
            End With
        End If
        last = count
    End Sub
End Class
