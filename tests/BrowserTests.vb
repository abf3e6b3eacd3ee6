<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each job through the real form: a button is clicked and the browser's address is read once the stand-in engine commits the load.
Public Class BrowserTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for every test and disposes it afterwards, so each
    ''' test gets its own form and history.
    ''' </summary>
    Private ReadOnly form As New zlatergo.Zlatergo()
    Private ReadOnly browser As WebBrowser = form.Controls("WebBrowser1")
    ''' <summary>
    ''' The number of Navigated events seen so far; Pump measures progress against it.
    ''' </summary>
    Private loads As Integer

    Public Sub New()
        ' The handler is attached before Show, so the start page's load is counted too, and
        ' Pump(1) waits for it; every test therefore begins on the page checked in
        ' StartOpensTheWindowOnTheStartPage.
        AddHandler browser.Navigated, Sub() loads += 1
        form.Show()
        Pump(1)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Pumps the message loop until the browser has committed the given number of loads more, or for half a second when none is awaited.
    Private Sub Pump(count As Integer)
        ' The target is relative to the loads already counted: with loads at 3 and count 1 the
        ' loop waits for 4, for at most ten seconds. With count 0 it only pumps for half a second.
        Dim target = loads + count, deadline = Now.AddSeconds(If(count = 0, 0.5, 10))
        While (count = 0 OrElse loads < target) AndAlso Now < deadline
            Application.DoEvents()
        End While
        ' With count 0 the target equals the starting count, so this fails if any load was
        ' committed during the half second, proving that nothing navigated.
        Assert.Equal(target, loads)
    End Sub

    Private Function Click(name As String, Optional count As Integer = 1) As String
        Dim button As Button = form.Controls(name)
        button.PerformClick()
        Pump(count)
        Return browser.Url.AbsoluteUri
    End Function

    <Fact>
    Public Sub StartOpensTheWindowOnTheStartPage()
        Assert.Equal("Zlatergo | Navigateur Web", form.Text)
        For Each name In {"gohome", "goback", "goforward", "refresh", "gostop", "google", "searchgoogle", "rechercher", "Button9", "Button10", "TextBox1", "TextBox2"}
            Assert.True(form.Controls(name).Visible, name)
        Next
        Assert.Equal("Fichier", form.MainMenuStrip.Items("FichierToolStripMenuItem").Text)
        Assert.Equal("http://google.be/", browser.Url.AbsoluteUri)
    End Sub

    <Fact>
    Public Sub HomeGoesToTheEnginesHomePage()
        Assert.Equal("about:blank", Click("gohome"))
    End Sub

    <Fact>
    Public Sub BackReturnsToThePageBeforeAndStaysPutWithoutOne()
        ' There is no history yet, so count 0 asserts that Back triggers no load at all.
        Assert.Equal("http://google.be/", Click("goback", 0))
        Click("Button9")
        Assert.Equal("http://google.be/", Click("goback"))
    End Sub

    <Fact>
    Public Sub ForwardReturnsToThePageLeftWithBack()
        Dim youtube = Click("Button9")
        Click("goback")
        Assert.Equal(youtube, Click("goforward"))
    End Sub

    <Fact>
    Public Sub RefreshLoadsTheCurrentPageAgain()
        Click("Button10")
        Assert.Equal("https://twitter.com/exampleauthor", Click("refresh"))
    End Sub

    <Fact>
    Public Sub StopDuringALoadKeepsThePage()
        Dim youtube As Button = form.Controls("Button9")
        ' The click is not pumped, so the YouTube load is still pending when Stop is clicked;
        ' Click with count 0 then checks that it never commits.
        youtube.PerformClick()
        Assert.Equal("http://google.be/", Click("gostop", 0))
    End Sub

    <Fact>
    Public Sub GoogleGoesToGoogle()
        Click("Button9")
        Assert.Equal("http://google.be/", Click("google"))
    End Sub

    <Fact>
    Public Sub SearchWithGoogleSendsTheEscapedText()
        form.Controls("TextBox2").Text = "chats & chiens"
        ' A space becomes %20 and the ampersand becomes %26, so the text stays a single q
        ' parameter.
        Assert.Equal("http://www.google.com/search?hl=fr&q=chats%20%26%20chiens", Click("searchgoogle"))
        form.Controls("TextBox2").Text = ""
        Assert.Equal("http://www.google.com/search?hl=fr&q=", Click("searchgoogle"))
    End Sub

    <Fact>
    Public Sub AddressBarGoesToTheTypedAddress()
        form.Controls("TextBox1").Text = "www.example.org"
        Assert.Equal("http://www.example.org/", Click("rechercher"))
        form.Controls("TextBox1").Text = ""
        ' An empty address still causes one load, which ends on about:blank.
        Assert.Equal("about:blank", Click("rechercher"))
    End Sub

    <Fact>
    Public Sub YouTubeGoesToTheChannel()
        Assert.Equal("https://www.youtube.com/channel/UCexampleexampleexample0", Click("Button9"))
    End Sub

    <Fact>
    Public Sub TwitterGoesToTheProfile()
        Assert.Equal("https://twitter.com/exampleauthor", Click("Button10"))
    End Sub

    <Fact>
    Public Sub CloseAnsweredNoKeepsTheWindowOpen()
        Dim title As String = Nothing
        ' The timer ticks on the UI thread while the dialog's own message loop runs, and it keeps
        ' retrying until a form with a No button is the last one open.
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    Dim box = Application.OpenForms(Application.OpenForms.Count - 1)
                                    Dim no = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "No")
                                    If no Is Nothing Then Return
                                    answer.Stop()
                                    title = box.Text
                                    no.PerformClick()
                                End Sub
        answer.Start()
        Dim fichier As ToolStripMenuItem = form.MainMenuStrip.Items("FichierToolStripMenuItem")
        ' Both assertions below rely on the dialog being answered before PerformClick returns.
        fichier.DropDownItems("FermerToolStripMenuItem").PerformClick()
        Assert.Equal("Fermer Zlatergo", title)
        Assert.True(form.Visible)
    End Sub
End Class
