''' <summary>
''' Checks the side panel through the main form's buttons. Button3 toggles the width between 650 and
''' 900 and its text between &lt; and &gt;. Button2, Button8 and Button10 each bring their view
''' (help, the web browser or the favourites) in front of the others.
''' </summary>
Public Class PanelTests
    Inherits ProgramTest

    <Fact>
    Public Sub TheSidePanelOpensClosesAndShowsHelpChatAndFavourites()
        Form.Button3.PerformClick()
        Assert.Equal(900, Form.Width)
        Assert.Equal("<", Form.Button3.Text)
        Form.Button2.PerformClick()
        Assert.Equal(0, Form.Controls.GetChildIndex(Form.RichTextBox2))
        Assert.Contains("LAUNCH", Form.RichTextBox2.Text)
        Form.ComboBox1.SelectedItem = "USA"
        Form.Button8.PerformClick()
        Assert.Equal(0, Form.Controls.GetChildIndex(Form.WebBrowser1))
        ' Showing the browser must also reset the country box back to its SELECT COUNTRY text.
        Assert.Equal("SELECT COUNTRY", Form.ComboBox1.Text)
        Form.Button10.PerformClick()
        Assert.True(Form.Controls.GetChildIndex(Form.FAVORITES) < Form.Controls.GetChildIndex(Form.WebBrowser1))
        Form.Button3.PerformClick()
        Assert.Equal(650, Form.Width)
        Assert.Equal(">", Form.Button3.Text)
    End Sub

    <Fact>
    Public Sub AtAnyOtherWidthTheToggleAndHelpStillOpenThePanel()
        ' At 700, which is neither 650 nor 900, both the toggle and help must still open the panel
        ' to 900.
        Form.Width = 700
        Form.Button3.PerformClick()
        Assert.Equal(900, Form.Width)
        Assert.Equal("<", Form.Button3.Text)
        Form.Width = 700
        Form.Button2.PerformClick()
        Assert.Equal(900, Form.Width)
        Assert.Equal(0, Form.Controls.GetChildIndex(Form.RichTextBox2))
    End Sub

End Class
