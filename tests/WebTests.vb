Imports System.IO
Imports System.Net
Imports System.Text

''' <summary>
''' The tests drive one shared running program through OnUI, and each test supplies what a start
''' screen tile reaches: a served version file or a fake browser on PATH.
''' </summary>
Public Class WebTests
    ''' <summary>Serves the given version text as the web site's version file, on this machine.</summary>
    Private Shared Function ServeVersion(version As String) As HttpListener
        Dim site As New HttpListener()
        ' The "+" wildcard takes requests for any host name on port 80 under this path.
        site.Prefixes.Add("http://+:80/Applications/MobiText/")
        site.Start()
        ' Only one request is answered, because BeginGetContext is called once.
        site.BeginGetContext(Sub(request)
                                 Dim context = site.EndGetContext(request)
                                 Dim body = Encoding.UTF8.GetBytes(version)
                                 context.Response.OutputStream.Write(body, 0, body.Length)
                                 context.Response.Close()
                             End Sub, Nothing)
        Return site
    End Function

    <Fact>
    Public Sub UpdateCheckSaysLatestOrShowsNewUpdate()
        ' Each served version gets its own listener, closed by Using before the next one binds
        ' port 80.
        For Each served In {"1.2.2.14", "1.3.0.0"}
            Using site = ServeVersion(served)
                OnUI(Sub()
                         ' Answer must be armed before the click, because its timer closes the
                         ' modal box while PerformClick is still waiting.
                         Answer("OK")
                         Click(Shown(Forms.startscreen), "Update Check")
                         If served = "1.2.2.14" Then
                             Assert.Equal("You have the latest version.", LastMessage)
                         Else
                             Assert.True(Forms.newupdate.Visible)
                             Forms.newupdate.Close()
                         End If
                     End Sub)
            End Using
        Next
    End Sub

    <Theory>
    <InlineData("EvlaVio Website", "http://www.evlavio.example/")>
    <InlineData("Donate :D", "http://www.evlavio.example/donate.html")>
    Public Sub TileOpensItsPageInABrowserOrSaysThereIsNone(tile As String, page As String)
        ' With no fake browser on PATH, the first click cannot start one and shows the error.
        File.Delete(Path.Combine(FakeBin, "firefox.exe"))
        OnUI(Sub()
                 Answer("OK")
                 Click(Shown(Forms.startscreen), tile)
                 Assert.StartsWith("Error. Cannot open.", LastMessage)
                 ' FakeProgram also deletes any old .args file, so only the second click's
                 ' arguments are read.
                 FakeProgram("firefox.exe")
                 Click(Forms.startscreen, tile)
             End Sub)
        ' This runs outside OnUI because ArgumentsOf polls for up to ten seconds (100 × 100 ms).
        Assert.Equal(page, ArgumentsOf("firefox.exe"))
    End Sub
End Class
