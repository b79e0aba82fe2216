' Drives Form1 as the program starts it. Mono's Windows Forms crashes when forms are made on
' two test threads at once, so every form test stays in this one class.
Public Class Form1Tests
    ''' <summary>
    ''' The shared constructor runs before the first Form1 in this class is made, so the engine
    ''' choice is set before any browser control starts.
    ''' </summary>
    Shared Sub New()
        ' The stand-in web engine in stubs/, as the README's start command picks it.
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
    End Sub

    ''' <summary>
    ''' Returns a live list that Navigated fills from then on, so navigations made before this call
    ''' are not recorded.
    ''' </summary>
    Private Shared Function Visits(form As Form1) As List(Of String)
        Dim visited As New List(Of String)
        AddHandler form.WebBrowser1.Navigated, Sub(sender, e) visited.Add(e.Url.AbsoluteUri)
        Return visited
    End Function

    ''' <summary>
    ''' Writes the page to disk and returns its file URI in the same AbsoluteUri form that Navigated
    ''' reports, so the two can be compared directly.
    ''' </summary>
    Private Shared Function Page(path As String, text As String) As String
        IO.File.WriteAllText(path, text)
        Return New Uri(path).AbsoluteUri
    End Function

    ''' <summary>
    ''' The about-page controls and the browser controls are checked as opposite groups: one group
    ''' must be visible while the other is hidden.
    ''' </summary>
    Private Shared Sub AssertShown(form As Form1, aboutPage As Boolean)
        For Each control As Control In {form.InfoBack, form.Title, form.Info, form.GoBack}
            Assert.Equal(aboutPage, control.Visible)
        Next
        For Each control As Control In {form.WebBrowser1, form.back, form.forward, form.Button1, form.Button2, form.TextBox1, form.PictureBox1}
            Assert.Equal(Not aboutPage, control.Visible)
        Next
    End Sub

    <Fact>
    Public Sub OpensOnTheBrowserWithTheAboutPageHidden()
        Using form As New Form1()
            form.Show()
            AssertShown(form, aboutPage:=False)
        End Using
    End Sub

    <Fact>
    Public Sub AboutButtonShowsTheAboutPageAndGoBackReturns()
        Using form As New Form1()
            form.Show()
            form.Button1.PerformClick()
            AssertShown(form, aboutPage:=True)
            form.GoBack.PerformClick()
            AssertShown(form, aboutPage:=False)
        End Using
    End Sub

    <Fact>
    Public Sub TypingAnAddressNavigatesOnEachKeystroke()
        Using form As New Form1()
            form.Show()
            Dim visited = Visits(form)
            Dim first = Page(IO.Path.GetTempFileName(), "first")
            form.TextBox1.Text = "exa"
            form.TextBox1.Text = first
            Assert.Equal({"http://exa/", first}, visited)
        End Using
    End Sub

    <Fact>
    Public Sub BackAndForwardWalkTheHistoryFromTheHomePage()
        Using form As New Form1()
            form.Show()
            Dim first = Page(IO.Path.GetTempFileName(), "first")
            Dim second = Page(IO.Path.GetTempFileName(), "second")
            form.TextBox1.Text = first
            form.TextBox1.Text = second
            ' Hooked only after typing, so just the back and forward steps are recorded.
            Dim visited = Visits(form)
            form.back.PerformClick()
            form.back.PerformClick()
            form.forward.PerformClick()
            form.forward.PerformClick()
            form.forward.PerformClick()
            ' History is home, first, second. Back twice gives first, then home. Forward three
            ' times gives first, then second, and the last press adds no entry.
            Assert.Equal({first, "https://www.google.com/", first, second}, visited)
        End Using
    End Sub

    <Fact>
    Public Sub RefreshShowsTheChangedPage()
        Using form As New Form1()
            form.Show()
            Dim path = IO.Path.GetTempFileName()
            form.TextBox1.Text = Page(path, "before")
            ' Rewrites the already loaded file, so only a reload can show "after".
            Page(path, "after")
            form.Button2.PerformClick()
            Assert.Equal("after", form.WebBrowser1.Controls(0).Text)
        End Using
    End Sub
End Class
