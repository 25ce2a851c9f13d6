' The form's jobs, through the form as the program builds it. One class: Windows Forms wants one thread.
Public Class DenemeTests
    Implements IDisposable

    Private ReadOnly boxes As New List(Of String)
    ''' <summary>
    ''' Each tick closes at most one modal box, so a 50 ms interval lets chained boxes such as the
    ''' welcome box followed by the update box each be answered in turn while Show is still running.
    ''' </summary>
    Private ReadOnly answer As New Timer With {.Interval = 50}
    ''' <summary>
    ''' xUnit builds a new instance of this class for every test and disposes it afterwards, so each
    ''' test starts with a fresh form and an empty caption list.
    ''' </summary>
    Private ReadOnly form As New Deneme()

    Public Sub New()
        AddHandler answer.Tick, AddressOf CloseBox
        answer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        answer.Dispose()
        form.Dispose()
        Application.DoEvents() ' takes the quit that Application.Exit posts, so the next test's boxes stay up
    End Sub

    ' Answers each message box as it comes up, keeping its caption.
    Private Sub CloseBox(sender As Object, e As EventArgs)
        ' The loop returns right after the first modal box because closing a form changes
        ' Application.OpenForms while it is being enumerated.
        For Each box As Form In Application.OpenForms
            If box.Modal Then
                ' Captions are stored in the order the boxes appeared, and the tests compare that
                ' exact sequence.
                boxes.Add(box.Text)
                box.Close()
                Return
            End If
        Next
    End Sub

    Private Sub Click(name As String)
        ' The lookup goes by the control's Name, and the cast fails unless that control is a
        ' Button.
        DirectCast(form.Controls(name), Button).PerformClick()
    End Sub

    ' The browser's stand-in (see NOTES): Mono runs <dir>/<url> from PATH; the script records its $0.
    Private Function Browser(url As String) As String
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim script = dir & "/" & url
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(script))
        ' The script writes to "new" and then renames it to "opened", so Opened never reads a
        ' half-written file; the file's text is the path the script was run as.
        IO.File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$0"" > " & dir & "/new && mv " & dir & "/new " & dir & "/opened" & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", dir & ":" & Environment.GetEnvironmentVariable("PATH"))
        Return dir
    End Function

    ' The update server's stand-in: answers the VersionUrl of the tests' App.config with the given text.
    Private Function Serving(version As String) As Net.HttpListener
        Dim server As New Net.HttpListener()
        ' Only the scheme, host and port of VersionUrl are kept, plus the slash HttpListener needs
        ' at the end of a prefix, so a request for any path on that host is answered.
        server.Prefixes.Add(New Uri(Configuration.ConfigurationManager.AppSettings("VersionUrl")).GetLeftPart(UriPartial.Authority) & "/")
        server.Start()
        ' Only one request is served, and the Using block in each test disposes the listener once
        ' Show returns.
        server.BeginGetContext(Sub(result)
                                   Dim response = server.EndGetContext(result).Response
                                   Dim body = Text.Encoding.UTF8.GetBytes(version)
                                   response.OutputStream.Write(body, 0, body.Length)
                                   response.Close()
                               End Sub, Nothing)
        Return server
    End Function

    Private Function Opened(dir As String) As String
        ' Polling runs up to 100 times at 50 ms each, about five seconds, and then returns
        ' Nothing, which fails the caller's comparison.
        For i = 1 To 100
            ' Trim removes the newline that echo adds.
            If IO.File.Exists(dir & "/opened") Then Return IO.File.ReadAllText(dir & "/opened").Trim()
            Threading.Thread.Sleep(50)
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub StartShowsWelcomeThenFormWhenNoServerAnswers()
        form.Show()
        Assert.Equal({"Twitch Obvavan"}, boxes)
        Assert.True(form.Visible)
    End Sub

    <Fact>
    Public Sub CurrentVersionKeepsForm()
        Using Serving("0.1")
            form.Show()
        End Using
        ' When the served version is "0.1", no box follows the welcome box.
        Assert.Equal({"Twitch Obvavan"}, boxes)
        Assert.True(form.Visible)
    End Sub

    <Fact>
    Public Sub NewerVersionHidesFormAndOpensDownload()
        Dim url = "https://downloads.example/fps-boost/update.exe"
        Dim dir = Browser(url)
        Using Serving("0.2")
            form.Show()
        End Using
        Assert.Equal({"Twitch Obvavan", "update came"}, boxes)
        ' A newer version hides the form and opens the download url through the browser script.
        Assert.False(form.Visible)
        Assert.Equal(dir & "/" & url, Opened(dir))
    End Sub

    <Fact>
    Public Sub VersionsShowsVersion()
        form.Show()
        Click("Versions")
        Assert.Equal("0.1", form.Controls("Versiyon").Text)
        Assert.Equal("Güncel Versiyon", form.Controls("GVersiyon").Text)
    End Sub

    <Fact>
    Public Sub BilgiShowsInfoBox()
        form.Show()
        Click("Bilgi")
        Assert.Equal({"Twitch Obvavan", "Bilgi"}, boxes)
    End Sub

    <Theory>
    <InlineData("Youtube", "https://www.youtube.com/channel/UCexamplechannel000000000")>
    <InlineData("Twitch", "https://www.twitch.tv/obvavan")>
    Public Sub ChannelButtonShowsBoxAndOpensChannel(name As String, url As String)
        Dim dir = Browser(url)
        form.Show()
        Click(name)
        ' Each channel button shows one box captioned with the button's own name.
        Assert.Equal({"Twitch Obvavan", name}, boxes)
        Assert.Equal(dir & "/" & url, Opened(dir))
    End Sub
End Class
