Public Class FavouritesTests
    Inherits ProgramTest

    <Fact>
    Public Sub ExitSavesFavouritesAndTheNextStartRestoresThem()
        Form.FAVORITES.Items.AddRange({"ALMAVISION : : USA", "BARCELONA TV : : ESP"})
        Form.EXITToolStripMenuItem2.PerformClick()
        Assert.True(Form.IsDisposed)
        Start()
        Assert.Equal({"ALMAVISION : : USA", "BARCELONA TV : : ESP"}, Form.FAVORITES.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub AYpfFileOnTheCommandLineReplacesFavourites()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "my favourites")
        IO.Directory.CreateDirectory(folder)
        Dim ypf = IO.Path.Combine(folder, "list.ypf")
        IO.File.WriteAllLines(ypf, {"AL KARMA TV : : USA", "ATEI : : ESP"})
        Form.FAVORITES.Items.Add("ALMAVISION : : USA")
        Form.Close()
        Start(ypf.Split(" "c))
        Assert.Equal({"AL KARMA TV : : USA", "ATEI : : ESP"}, Form.FAVORITES.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub DoubleClickingAFavouritePlaysItAsItsCountryListDoes()
        Form.FAVORITES.Items.Add("770 LIVE (NY) : : USA")
        Form.FAVORITES.SelectedIndex = 0
        DoubleClick(Form.FAVORITES)
        Assert.Equal("http://sites.google.com/site/evvano/extra/usa/770LiveNewYorkUSA.asx?attredirects=0&d=1", Form.wmp.URL)
        Assert.Equal("770 LIVE : : USA", Form.Label2.Text)
    End Sub

End Class
