Public Class WindowTests
    Inherits ProgramTest

    <Fact>
    Public Sub TheFacebookItemOpensItsWebWindow()
        Form.FacebookToolStripMenuItem.PerformClick()
        Assert.Equal("Facebook", OpenWindow(Of ZALSATRO.Form6)().Text)
    End Sub

End Class
