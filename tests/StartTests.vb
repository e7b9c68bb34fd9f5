''' <summary>
''' Checks the main form just after startup: its caption, its size, its country lists and the clock
''' in the status bar. It also checks the file type that loading the form registers for favourites
''' files.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub MainWindowOpensWithTitleCountryListsAndClock()
        Assert.Equal("EVVANO PLAYER V1.5", Form.Text)
        Assert.True(Form.Visible)
        Assert.Equal(110, Form.ComboBox1.Items.Count)
        Assert.Contains("BARCELONA TV", Form.ListBoxSPAIN.Items.Cast(Of String)())
        Assert.Equal(650, Form.Width)
        ' The date label may only change once queued window messages are handled, so the loop
        ' pumps them with DoEvents for at most three seconds before the assert judges the result.
        Dim until = Now.AddSeconds(3)
        Do While Form.ToolStripStatusLabel2.Text <> Now.ToString("dd.MM.yyyy") AndAlso Now < until
            Application.DoEvents()
        Loop
        Assert.Equal(Now.ToString("dd.MM.yyyy"), Form.ToolStripStatusLabel2.Text)
        Assert.Matches("^\d\d:\d\d:\d\d", Form.ToolStripStatusLabel1.Text)
    End Sub

    <Fact>
    Public Sub LoadRegistersTheFavouritesFileType()
        Assert.Equal("EVVANO PLAYER FAVORITES", My.Computer.Registry.ClassesRoot.OpenSubKey(".ypf").GetValue(""))
        ' The open command quotes the executable path and the file argument separately, so paths
        ' that contain spaces reach the program as one argument.
        Assert.Equal($"""{Application.ExecutablePath}"" ""%1""", My.Computer.Registry.ClassesRoot.OpenSubKey("EVVANO PLAYER FAVORITES\shell\open\command").GetValue(""))
    End Sub

End Class
