Public Class WebTests
    Inherits ProgramTest

    <Fact>
    Public Sub CheckForUpdatesShowsTheLatestVersionNoticeWhenThePublishedTextHoldsThisBuildsVersion()
        ServeWeb("updates.example/currentversion.txt", "EVVANO PLAYER 1.5.0.0")
        Form.CheckForUpdatesToolStripMenuItem.PerformClick()
        Assert.NotNull(OpenWindow(Of ZALSATRO.Dialog3)())
        Assert.Null(OpenWindow(Of ZALSATRO.Dialog2)())
    End Sub

    <Fact>
    Public Sub TheUpdateButtonShowsTheNewVersionNoticeOtherwise()
        ServeWeb("sites.google.com/site/evvano/currentversion.txt", "9.9.9.9")
        Form.Button7.PerformClick()
        Assert.NotNull(OpenWindow(Of ZALSATRO.Dialog2)())
        Assert.Null(OpenWindow(Of ZALSATRO.Dialog3)())
    End Sub

    <Fact>
    Public Sub AnUpdateCheckTheServerRefusesShowsItsErrorAndNoNotice()
        ServeWeb("nothing.example/here.txt", "")
        Dim shown = 0
        Dim closeMessage As Action(Of Form) =
            Sub(box)
                shown += 1
                box.Close()
            End Sub
        AnswerWindow("MessageBoxForm", closeMessage)
        Form.Button7.PerformClick()
        AnswerWindow("MessageBoxForm", closeMessage)
        Form.CheckForUpdatesToolStripMenuItem.PerformClick()
        Assert.Equal(2, shown)
        Assert.Null(OpenWindow(Of ZALSATRO.Dialog2)())
        Assert.Null(OpenWindow(Of ZALSATRO.Dialog3)())
    End Sub

    <Fact>
    Public Sub AWebPageStationIsSavedAsInternetZoneAndOpenedInThePageWindow()
        ServeWeb("channel-pages.example/rs/jtv/B92_INFO_SRB.html", "<!DOCTYPE html>" & vbLf & "<html>B92</html>")
        IO.Directory.CreateDirectory("C:")
        Form.wmp.URL = "http://streams.example/live.asx"
        Form.ToolStripMenuItem5.PerformClick()
        Assert.Equal("B92 INFO : : SRB", OpenWindow(Of ZALSATRO.Form4)().Text)
        Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, Form.wmp.playState)
        Assert.Equal("EVVANO PLAYER V1.5", Form.Label2.Text)
        Assert.Equal({"<!DOCTYPE html>", "<!-- saved from url=(0014)about:internet -->", "", "<html>B92</html>"}, IO.File.ReadAllLines("C:\temp.html"))
    End Sub

    <Fact>
    Public Sub HelpPdfStandsBesideTheProgram()
        Dim startupPath = IO.Path.GetDirectoryName(New Uri(GetType(ZALSATRO.Form1).Assembly.CodeBase).LocalPath)
        Assert.Contains("EVVANO PLAYER HELP", IO.File.ReadAllText(startupPath & "\HELP.pdf"))
    End Sub

End Class
