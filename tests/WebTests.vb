''' <summary>
''' Serves fake web responses through ServeWeb and checks how the form reacts to them. One group of
''' tests covers the update check, which shows one of two notice dialogs or an error message.
''' Another covers web page stations, which write the fetched page to temp.html in the temp folder
''' and open it in a Form4 window. The last test checks that HELP.pdf stands beside the program.
''' OpenWindow returns Nothing when no window of the given type is open.
''' </summary>
Public Class WebTests
    Inherits ProgramTest

    <Fact>
    Public Sub CheckForUpdatesShowsTheLatestVersionNoticeWhenThePublishedTextHoldsThisBuildsVersion()
        ' The served text carries a prefix before the version number, so the check must look for
        ' the version inside the text, not compare the whole text.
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
        ' No response is served for the URLs the two triggers request, so each of them is expected
        ' to show exactly one message.
        Assert.Equal(2, MessagesShownBy(AddressOf Form.Button7.PerformClick, AddressOf Form.CheckForUpdatesToolStripMenuItem.PerformClick))
        Assert.Null(OpenWindow(Of ZALSATRO.Dialog2)())
        Assert.Null(OpenWindow(Of ZALSATRO.Dialog3)())
    End Sub

    <Fact>
    Public Sub AWebPageStationIsSavedAsInternetZoneAndOpenedInThePageWindow()
        ServeWeb("channel-pages.example/rs/jtv/B92_INFO_SRB.html", "<!DOCTYPE html>" & vbLf & "<html>B92</html>")
        Form.wmp.URL = "http://streams.example/live.asx"
        Form.ToolStripMenuItem5.PerformClick()
        Assert.Equal("B92 INFO : : SRB", OpenWindow(Of ZALSATRO.Form4)().Text)
        Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, Form.wmp.playState)
        ' The caption returns to the program title, not the station name.
        Assert.Equal("EVVANO PLAYER V1.5", Form.Label2.Text)
        ' A mark-of-the-web line is inserted after the first line, followed by a blank line. Its
        ' (0014) is the length of "about:internet", which is 14 characters.
        Assert.Equal({"<!DOCTYPE html>", "<!-- saved from url=(0014)about:internet -->", "", "<html>B92</html>"}, IO.File.ReadAllLines(IO.Path.Combine(IO.Path.GetTempPath(), "temp.html")))
    End Sub

    <Fact>
    Public Sub AWebPageStationTheServerRefusesShowsItsErrorAndAnEmptyPage()
        ServeWeb("nothing.example/here.txt", "")
        Assert.Equal(2, MessagesShownBy(AddressOf Form.CHANNEL4ToolStripMenuItem.PerformClick, AddressOf Form.CHANNEL8ToolStripMenuItem1.PerformClick))
        ' The window title comes from the second of the two clicks.
        Assert.Equal("JTV CARTOONS - CHANNEL 8 : : EXTRA", OpenWindow(Of ZALSATRO.Form4)().Text)
        ' When the fetch fails, the file holds only the inserted line.
        Assert.Equal({"<!-- saved from url=(0014)about:internet -->"}, IO.File.ReadAllLines(IO.Path.Combine(IO.Path.GetTempPath(), "temp.html")))
    End Sub

    <Fact>
    Public Sub HelpPdfStandsBesideTheProgram()
        ' CodeBase is a file URI, and LocalPath turns it into a file system path.
        Dim startupPath = IO.Path.GetDirectoryName(New Uri(GetType(ZALSATRO.Form1).Assembly.CodeBase).LocalPath)
        Assert.Contains("EVVANO PLAYER HELP", IO.File.ReadAllText(startupPath & "\HELP.pdf"))
    End Sub

End Class
