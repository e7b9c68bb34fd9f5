''' <summary>
''' Drives the form's window-level features: colour themes, the about box, game and web windows,
''' confirmation before adult channels, and exit from the tray menu. Each test clicks a control and
''' then checks the resulting window through OpenWindow or the form's own fields.
''' </summary>
Public Class WindowTests
    Inherits ProgramTest

    <Fact>
    Public Sub AColourThemeRepaintsTheButtonsAndTicksItsItem()
        ' The theme sets the buttons' back colour and a black pressed colour, ticks its own menu
        ' item and unticks DEFAULT.
        Form.DIMGRAYToolStripMenuItem.PerformClick()
        Assert.Equal(Drawing.Color.DimGray, Form.SRB.BackColor)
        Assert.Equal(Drawing.Color.Black, Form.SRB.FlatAppearance.MouseDownBackColor)
        Assert.True(Form.DIMGRAYToolStripMenuItem.Checked)
        Assert.False(Form.DEFAULTToolStripMenuItem.Checked)
    End Sub

    <Fact>
    Public Sub TheAboutBoxShowsTheProduct()
        Form.Button1.PerformClick()
        Dim about = OpenWindow(Of ZALSATRO.AboutBox1)()
        Assert.Equal("EVVANO PLAYER", about.LabelProductName.Text)
        Assert.Equal("Version 1.5.0.0", about.LabelVersion.Text)
        ' After OK the about box must no longer count as an open window.
        about.OKButton.PerformClick()
        Assert.Null(OpenWindow(Of ZALSATRO.AboutBox1)())
    End Sub

    <Fact>
    Public Sub AGameOpensItsOwnWindow()
        ' Button17 is clicked before the game item is used.
        Form.Button17.PerformClick()
        Form.ANCIENTORIGINSToolStripMenuItem.PerformClick()
        Dim game = OpenWindow(Of ZALSATRO.Dialog5)()
        Assert.Equal("ANCIENT ORIGINS", game.Text)
        Assert.Equal("http://games.example/ANCIENTORIGINS.swf", game.Flash1.Movie)
    End Sub

    <Fact>
    Public Sub TheFacebookItemOpensItsWebWindow()
        Form.FacebookToolStripMenuItem.PerformClick()
        Assert.Equal("Facebook", OpenWindow(Of ZALSATRO.Form6)().Text)
    End Sub

    <Fact>
    Public Sub AnAdultChannelPlaysOnlyWhenTheViewerConfirms()
        ' This channel asks through Dialog12, and cancelling must leave the player's URL empty.
        Form.ToolStripMenuItem136.PerformClick()
        OpenWindow(Of ZALSATRO.Dialog12)().Cancel_Button.PerformClick()
        Assert.Equal("", Form.wmp.URL)
        Assert.Null(OpenWindow(Of ZALSATRO.Dialog12)())
        ' This channel asks through Dialog1 instead, and only OK loads its stream and sets the
        ' "name : : EXTRA" caption.
        Form.SCT18ToolStripMenuItem.PerformClick()
        OpenWindow(Of ZALSATRO.Dialog1)().OK_Button.PerformClick()
        Assert.Equal("http://media.example/extra/xtras/SCT.asx", Form.wmp.URL)
        Assert.Equal("SCT : : EXTRA", Form.Label2.Text)
    End Sub

    <Fact>
    Public Sub TheTrayMenuExitClosesTheProgram()
        Form.EXITToolStripMenuItem.PerformClick()
        ' Exit disposes the form rather than only hiding it.
        Assert.True(Form.IsDisposed)
    End Sub

End Class
