''' <summary>
''' Checks playback through the main form. Typed addresses and opened files must play in wmp with
''' the player caption, and station menus must play either in wmp or as a Flash movie, with the
''' active one brought forward. Full screen must work while playing, and a cancelled file dialog
''' must leave the player untouched.
''' </summary>
Public Class PlayerTests
    Inherits ProgramTest

    <Fact>
    Public Sub FullScreenWhilePlaying()
        Form.TextBox1.Text = "http://streams.example/live.asx"
        Form.Button6.PerformClick()
        ' Button6 has already set an address, so full screen is requested while the player is
        ' playing.
        Form.Button4.PerformClick()
        Assert.True(Form.wmp.fullScreen)
    End Sub

    <Fact>
    Public Sub AStationMenuPlaysInThePlayerOrInFlash()
        Form.SRB.PerformClick()
        ' SRB must open its context menu, whose items play either by address in wmp or as a Flash
        ' movie.
        Assert.True(Form.ContextMenuSRB.Visible)
        Form.KANALDToolStripMenuItem.PerformClick()
        Assert.Equal("http://sites.google.com/site/evvano/extra/srbijasx/KanalDSRB.asx?attredirects=0&d=1", Form.wmp.URL)
        Assert.Equal("KANAL D : : SRB", Form.Label2.Text)
        ' A lower child index lies nearer the front, so wmp must sit above Flash after an ASX
        ' station and below it after a Flash one.
        Assert.True(Form.Controls.GetChildIndex(Form.wmp) < Form.Controls.GetChildIndex(Form.Flash1))
        Form.NTV101ToolStripMenuItem.PerformClick()
        ' Choosing a Flash station must also stop wmp.
        Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, Form.wmp.playState)
        Assert.Equal("http://cdn.livestream.com/grid/LSPlayer.swf?channel=ntv101&autoPlay=true", Form.Flash1.Movie)
        Assert.Equal("NTV 101 : : BIH", Form.Label2.Text)
        Assert.True(Form.Controls.GetChildIndex(Form.Flash1) < Form.Controls.GetChildIndex(Form.wmp))
    End Sub

    <Fact>
    Public Sub EvvanoTvPlaysTheLiveChannelInFlash()
        Form.Button16.PerformClick()
        Assert.Equal("http://cdn.livestream.com/grid/LSPlayer.swf?channel=examplechannel&autoPlay=true", Form.Flash1.Movie)
        Assert.Equal("EVVANO TV : : SRB", Form.Label2.Text)
        Assert.Equal(0, Form.Controls.GetChildIndex(Form.Flash1))
    End Sub

    <Fact>
    Public Sub LaunchAndOpenUrlPlayTheTypedAddress()
        Form.TextBox1.Text = "http://streams.example/one.asx"
        Form.Button6.PerformClick()
        Assert.Equal("http://streams.example/one.asx", Form.wmp.URL)
        Assert.Equal("EVVANO PLAYER V1.5", Form.Label2.Text)
        Form.OpenURLToolStripMenuItem.PerformClick()
        ' Dialog32 is still open after the menu click returns, so the test can fill it directly
        ' without a timer; after OK it must be closed.
        Dim dialog = OpenWindow(Of ZALSATRO.Dialog32)()
        dialog.TextBox1.Text = "http://streams.example/two.asx"
        dialog.OK_Button.PerformClick()
        Assert.Equal("http://streams.example/two.asx", Form.wmp.URL)
        Assert.Null(OpenWindow(Of ZALSATRO.Dialog32)())
    End Sub

    <Fact>
    Public Sub OpenFilePlaysTheChosenFileAndCancelLeavesThePlayerAsItWas()
        Dim clip = IO.Path.Combine(IO.Path.GetTempPath(), "clip.mp3")
        ' An empty file is enough, since only its path is checked.
        IO.File.WriteAllText(clip, "")
        AnswerFileDialog(clip)
        Form.Button5.PerformClick()
        Assert.Equal(clip, Form.wmp.URL)
        Assert.Equal(clip, Form.TextBox1.Text)
        Assert.Equal("EVVANO PLAYER V1.5", Form.Label2.Text)
        Form.wmp.URL = "http://streams.example/live.asx"
        ' Each cancel is queued before its own click, Button5 and then the menu item, because the
        ' dialog blocks the click until the timer answers.
        AnswerWindow("DialogForm", Sub(dialog) dialog.CancelButton.PerformClick())
        Form.Button5.PerformClick()
        AnswerWindow("DialogForm", Sub(dialog) dialog.CancelButton.PerformClick())
        Form.OPENFILEToolStripMenuItem.PerformClick()
        ' After both cancels, the address set by hand must still be playing.
        Assert.Equal("http://streams.example/live.asx", Form.wmp.URL)
    End Sub

End Class
