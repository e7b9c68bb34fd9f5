''' <summary>
''' Exercises the FAVORITES list through the main form's buttons and context menu: adding the
''' selected channel, reordering, removing, clearing, saving to and loading from .ypf files, and
''' keeping the list across runs. Each test starts from a fresh form with the saved setting deleted,
''' so any restored items were written during that test.
''' </summary>
Public Class FavouritesTests
    Inherits ProgramTest

    ''' <summary>
    ''' Snapshot of the items as strings; the Cast throws if any item is not a String.
    ''' </summary>
    Private Function Favourites() As String()
        Return Form.FAVORITES.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub AddingTheSelectedChannelAndAgainShowsTheNotice()
        Form.ComboBox1.SelectedItem = "USA"
        Form.ListBoxUSA.SelectedItem = "ALMAVISION"
        Form.ADDTOFAVORITESToolStripMenuItem.PerformClick()
        Assert.Equal({"ALMAVISION : : USA"}, Favourites())
        ' Dialog4 must still be closed after the first add and open after the repeat, while the
        ' list keeps a single copy.
        Assert.Null(OpenWindow(Of ZALSATRO.Dialog4)())
        Form.ADDTOFAVORITESToolStripMenuItem.PerformClick()
        Assert.Equal({"ALMAVISION : : USA"}, Favourites())
        Assert.NotNull(OpenWindow(Of ZALSATRO.Dialog4)())
    End Sub

    <Fact>
    Public Sub AddingWithNoChannelSelectedDoesNothing()
        Form.ComboBox1.SelectedItem = "USA"
        ' An index of -1 clears the selection, so the menu item has no channel to add.
        Form.ListBoxUSA.SelectedIndex = -1
        Form.ADDTOFAVORITESToolStripMenuItem.PerformClick()
        Assert.Empty(Favourites())
    End Sub

    <Fact>
    Public Sub TheButtonsMoveRemoveAndClear()
        Form.FAVORITES.Items.AddRange({"A", "B", "C"})
        Form.FAVORITES.SelectedIndex = 1
        ' With B selected at index 1, Button14 swaps it with A and the selection follows to index
        ' 0; Button15 then moves it back down to 1.
        Form.Button14.PerformClick()
        Assert.Equal({"B", "A", "C"}, Favourites())
        Assert.Equal(0, Form.FAVORITES.SelectedIndex)
        Form.Button15.PerformClick()
        Assert.Equal({"A", "B", "C"}, Favourites())
        Assert.Equal(1, Form.FAVORITES.SelectedIndex)
        ' Button9 removes the selected B at index 1, and Button13 then empties the list.
        Form.Button9.PerformClick()
        Assert.Equal({"A", "C"}, Favourites())
        Form.Button13.PerformClick()
        Assert.Empty(Favourites())
    End Sub

    <Fact>
    Public Sub TheContextMenuMovesRemovesAndClears()
        Form.FAVORITES.Items.AddRange({"A", "B", "C"})
        Form.FAVORITES.SelectedIndex = 0
        ' A at index 0 moves down to index 1 and stays selected; moving it up restores the order,
        ' and since REMOVE then takes out A, the selection followed it back to 0.
        Form.MOVESELECTEDDOWNToolStripMenuItem.PerformClick()
        Assert.Equal({"B", "A", "C"}, Favourites())
        Assert.Equal(1, Form.FAVORITES.SelectedIndex)
        Form.MOVESELECTEDUPToolStripMenuItem.PerformClick()
        Assert.Equal({"A", "B", "C"}, Favourites())
        Form.REMOVEFROMFAVORITESToolStripMenuItem.PerformClick()
        Assert.Equal({"B", "C"}, Favourites())
        Form.CLEARLISTToolStripMenuItem.PerformClick()
        Assert.Empty(Favourites())
    End Sub

    <Fact>
    Public Sub WithNoSelectionOrAtTheEndsMovingAndRemovingChangeNothing()
        Form.FAVORITES.Items.AddRange({"A", "B"})
        ' Every click below must leave the list unchanged: first with no selection, then moving up
        ' at index 0, then moving down at the last index, 1.
        Form.FAVORITES.SelectedIndex = -1
        Form.Button9.PerformClick()
        Form.Button14.PerformClick()
        Form.Button15.PerformClick()
        Form.MOVESELECTEDDOWNToolStripMenuItem.PerformClick()
        Form.FAVORITES.SelectedIndex = 0
        Form.Button14.PerformClick()
        Form.MOVESELECTEDUPToolStripMenuItem.PerformClick()
        Form.FAVORITES.SelectedIndex = 1
        Form.Button15.PerformClick()
        Form.MOVESELECTEDDOWNToolStripMenuItem.PerformClick()
        Assert.Equal({"A", "B"}, Favourites())
    End Sub

    <Fact>
    Public Sub SavedListsLoadInPlaceOrAppended()
        ' A random name under the temp folder keeps runs from sharing one saved list.
        Dim ypf = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".ypf")
        Form.FAVORITES.Items.AddRange({"A", "B"})
        ' AnswerFileDialog must be set up before the click, because the dialog blocks the click
        ' until the waiting timer answers it.
        AnswerFileDialog(ypf)
        Form.Button11.PerformClick()
        ' Button11 writes one item per line.
        Assert.Equal({"A", "B"}, IO.File.ReadAllLines(ypf))
        Form.FAVORITES.Items.Add("C")
        AnswerFileDialog(ypf)
        ' Button12 replaces the list with the file, so C, added after saving, is gone; the menu
        ' load then appends, giving A, B, A, B.
        Form.Button12.PerformClick()
        Assert.Equal({"A", "B"}, Favourites())
        AnswerFileDialog(ypf)
        Form.LOADFAVORITESToolStripMenuItem.PerformClick()
        Assert.Equal({"A", "B", "A", "B"}, Favourites())
    End Sub

    <Fact>
    Public Sub ExitSavesFavouritesAndTheNextStartRestoresThem()
        Form.FAVORITES.Items.AddRange({"ALMAVISION : : USA", "BARCELONA TV : : ESP"})
        ' Exit must dispose the form. Because the saved setting was deleted at the start, the list
        ' that Start restores can only come from this exit.
        Form.EXITToolStripMenuItem2.PerformClick()
        Assert.True(Form.IsDisposed)
        Start()
        Assert.Equal({"ALMAVISION : : USA", "BARCELONA TV : : ESP"}, Favourites())
    End Sub

    <Fact>
    Public Sub ASavedListWithAnEmptyLineLoadsUpToIt()
        Form.FAVORITES.Items.AddRange({"A", "", "B"})
        ' Closing the form also saves, but loading on the next start stops at the empty line, so B
        ' is lost and only A returns.
        Form.Close()
        Start()
        Assert.Equal({"A"}, Favourites())
    End Sub

    <Fact>
    Public Sub AYpfFileOnTheCommandLineReplacesFavourites()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "my favourites")
        IO.Directory.CreateDirectory(folder)
        Dim ypf = IO.Path.Combine(folder, "list.ypf")
        IO.File.WriteAllLines(ypf, {"AL KARMA TV : : USA", "ATEI : : ESP"})
        Form.FAVORITES.Items.Add("ALMAVISION : : USA")
        Form.Close()
        ' The path holds a space, so splitting it yields at least two arguments, as an unquoted
        ' path would; the file must still load and replace the saved ALMAVISION entry.
        Start(ypf.Split(" "c))
        Assert.Equal({"AL KARMA TV : : USA", "ATEI : : ESP"}, Favourites())
    End Sub

    <Fact>
    Public Sub DoubleClickingAFavouritePlaysItAsItsCountryListDoes()
        Form.FAVORITES.Items.Add("770 LIVE (NY) : : USA")
        Form.FAVORITES.SelectedIndex = 0
        ' The stored text 770 LIVE (NY) : : USA must give the USA list's address, while the
        ' caption drops the (NY) part and becomes 770 LIVE : : USA.
        DoubleClick(Form.FAVORITES)
        Assert.Equal("http://sites.google.com/site/evvano/extra/usa/770LiveNewYorkUSA.asx?attredirects=0&d=1", Form.wmp.URL)
        Assert.Equal("770 LIVE : : USA", Form.Label2.Text)
    End Sub

End Class
