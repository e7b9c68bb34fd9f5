''' <summary>
''' Drives the main form's channel picking. A chosen country's list must reach child index 0, and a
''' country added without a list must leave the earlier list in front. Double-clicking a channel
''' must set both the player address and the caption.
''' </summary>
Public Class ChannelTests
    Inherits ProgramTest

    <Fact>
    Public Sub PickingACountryBringsItsListToTheFront()
        Form.ComboBox1.SelectedItem = "USA"
        Assert.Equal(0, Form.Controls.GetChildIndex(Form.ListBoxUSA))
        Form.ComboBox1.SelectedItem = "COTE D'IVOIRE"
        Assert.Equal(0, Form.Controls.GetChildIndex(Form.ListBoxCOTEDIVOIRE))
    End Sub

    <Fact>
    Public Sub ACountryWithNoListRaisesNone()
        Form.ComboBox1.SelectedItem = "USA"
        Form.ComboBox1.Items.Add("ATLANTIS")
        Form.ComboBox1.SelectedItem = "ATLANTIS"
        Assert.Equal(0, Form.Controls.GetChildIndex(Form.ListBoxUSA))
    End Sub

    <Fact>
    Public Sub DoubleClickingAChannelPlaysItWithItsCaption()
        Form.ListBoxUSA.SelectedItem = "ALMAVISION"
        DoubleClick(Form.ListBoxUSA)
        Assert.Equal("http://sites.google.com/site/evvano/extra/usa/AlmavisionUSA.asx?attredirects=0&d=1", Form.wmp.URL)
        Assert.Equal("ALMAVISION : : USA", Form.Label2.Text)
        Assert.True(Form.Button4.Visible)
        ' The stub's stop only raises PlayStateChange with the stopped state, so hiding Button4
        ' has to come from a handler of that event.
        Form.wmp.Ctlcontrols.stop()
        Assert.False(Form.Button4.Visible)
    End Sub

End Class
