Public Class Form22

    Private Sub Form22_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The ID is the one Form1 read from the profile link, taken afresh each time the form shows.
        If Visible Then TextBox1.Text = Form1.id
    End Sub
End Class
