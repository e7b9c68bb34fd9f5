''' <summary>
''' Checks two video menu items that move playback from the media player to the Flash control. Each
''' item stops the player, sets the caption to "title : : kind" and sets Flash1.Movie.
''' </summary>
Public Class VideoTests
    Inherits ProgramTest

    <Fact>
    Public Sub ADocumentaryPlaysInFlashWithItsCaption()
        ' A stream is loaded first, so the stopped state asserted below can only come from the
        ' click.
        Form.wmp.URL = "http://streams.example/live.asx"
        Form.GRAVITYToolStripMenuItem.PerformClick()
        Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, Form.wmp.playState)
        ' Child index 0 means the Flash control is in front of its siblings.
        Assert.Equal(0, Form.Controls.GetChildIndex(Form.Flash1))
        Assert.Equal("GRAVITY : : VIDEO", Form.Label2.Text)
        Assert.Equal("http://www.youtube.com/v/YOcQn3EoQbg&feature=player_embedded&version=3", Form.Flash1.Movie)
    End Sub

    <Fact>
    Public Sub AFilmWithoutAVideoLoadsTheSearchPlayerForItsTitle()
        Form.ToolStripMenuItem171.PerformClick()
        Assert.Equal("ČEKAJ ME, JA SIGURNO NEĆU DOĆI : : 2009", Form.Label2.Text)
        ' The title is percent-encoded as UTF-8 bytes: "Č" becomes %C4%8C, a space becomes %20 and
        ' the comma becomes %2C.
        Assert.Equal("http://www.youtube.com/embed?listType=search&list=%C4%8CEKAJ%20ME%2C%20JA%20SIGURNO%20NE%C4%86U%20DO%C4%86I", Form.Flash1.Movie)
    End Sub

End Class
