<Collection("App")>
Public Class MainWindowTests

    <Fact>
    Public Sub StartOpensTheSitePageAndLoadsTheStatisticsAndMessages()
        Dim form As Form1 = App.Main()
        App.Loaded(form.WebBrowser2)
        Assert.Equal("http://vkontakte.ru/", App.OnUi(Function() form.WebBrowser1.Url.ToString()))
        Assert.Contains("Посещений: ", App.OnUi(Function() form.WebBrowser2.DocumentText))
        Assert.Contains("id='new_messages'", App.OnUi(Function() WindowsApplication1.My.MyProject.Forms.Form8.WebBrowser1.DocumentText))
        Assert.False(App.OnUi(Function() WindowsApplication1.My.MyProject.Forms.Form8.Visible))
    End Sub
End Class
