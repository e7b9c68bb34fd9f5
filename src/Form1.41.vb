Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prepended to every downloaded page before it is written to disk. This is the Internet
    ''' Explorer "saved from url" marker, which makes the WebBrowser control open the local file
    ''' under Internet-zone rules rather than Local Machine rules. The number in parentheses is the
    ''' length of the URL after it: 14 characters for "about:internet". The trailing vbCrLf keeps
    ''' the marker on its own line ahead of the page markup.
    ''' </summary>
    Private Const InternetZoneMark As String = "<!-- saved from url=(0014)about:internet -->" & vbCrLf

    ''' <summary>The file in the user's temp folder that each web-page station's page is saved to and opened from.</summary>
    Private Shared ReadOnly TempPage As String = IO.Path.Combine(IO.Path.GetTempPath(), "temp.html")

    ''' <summary>
    ''' Every station handler below runs this same sequence and differs only in the Form4 caption
    ''' and the page URL. The control name does not tell the category: CHANNEL4ToolStripMenuItem is
    ''' a cartoon station, while CHANNEL4ToolStripMenuItem1 and CHANNEL4ToolStripMenuItem2 are the
    ''' documentary and movie channel 4 stations.
    ''' </summary>
    Private Sub CHANNEL4ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL4ToolStripMenuItem.Click
        ' Closing the default Form4 instance first disposes any window shown for an earlier
        ' station, so the next Form4 reference gets a fresh form and WebBrowser.
        Form4.Close()
        ' Stops playback in the Windows Media Player control on this form, so it does not keep
        ' running while the station page opens.
        wmp.Ctlcontrols.stop()
        ' Every handler here puts the same fixed name and version text back on the label, so the
        ' label never names the chosen station.
        Label2.Text = "EVVANO PLAYER V1.5"
        ' Chr(34) is a single double-quote character; assigning it replaces the Flash control's
        ' current Movie setting.
        Flash1.Movie = Chr(34)
        ' The window is shown before the download starts. If DownloadPage throws, the exception
        ' leaves this handler with Form4 open and nothing navigated.
        Form4.Show()
        ' Captions follow the pattern "JTV <category> - <station> : : EXTRA" and are the only
        ' place the chosen station is named on screen.
        Form4.Text = "JTV CARTOONS - CHANNEL 4 : : EXTRA"
        ' All station URLs share the same host, folder and query string and differ only in the
        ' page file name.
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/CARTOON_CLASSICS.html?attredirects=0&d=1")
        ' Append is False, so the single shared temp file is overwritten and holds only the last
        ' station chosen. For example, with a temp folder of C:\Temp\ the file is
        ' C:\Temp\temp.html: the marker line, then the downloaded markup.
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        ' Navigate must come after the write, because the browser reads the file from disk.
        ' Navigating first would show the previous station's page, or no file if none had been
        ' written yet.
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Movies channel 2 uses the "1" suffix, while CHANNEL2ToolStripMenuItem2 further down is
    ''' documentaries channel 2, so go by the caption, not the control name.
    ''' </summary>
    Private Sub CHANNEL2ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL2ToolStripMenuItem1.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV MOVIES - CHANNEL 2 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/CINEMAS_MOVIE_CHANNEL.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' The only music station here. Like every handler, it overwrites the same temp file, replacing
    ''' any station page saved before.
    ''' </summary>
    Private Sub CLASSICHITSToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CLASSICHITSToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV MUSIC - CLASSIC HITS : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/CLASSIC_HITS_CHANNEL_MUSIC.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' The caption and URL pair is all that sets this news station apart from the other handlers,
    ''' so both must be changed together.
    ''' </summary>
    Private Sub CNBCToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CNBCToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV NEWS - CNBC : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/CNBC_LIVE_USA.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' The caption says only "CNN" while the page file is CNN_ESPANOL, so the window title alone
    ''' does not separate this station from CNN International.
    ''' </summary>
    Private Sub CNNESPANOLToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CNNESPANOLToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV NEWS - CNN : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/CNN_ESPANOL.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' News station that follows the same close, stop and show order, so Form4 is rebuilt before
    ''' this page loads.
    ''' </summary>
    Private Sub CNNINTERNATIONALToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CNNINTERNATIONALToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV NEWS - CNN INTERNATIONAL : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/CNN_INTERNATIONAL_USA.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Cartoons channel 5 has no suffix; CHANNEL5ToolStripMenuItem1 and CHANNEL5ToolStripMenuItem2
    ''' are the movie and documentary channel 5 stations.
    ''' </summary>
    Private Sub CHANNEL5ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL5ToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV CARTOONS - CHANNEL 5 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/DISNEY_USA.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Documentaries channel 1 carries a "2" suffix, although it is the only CHANNEL1 handler in
    ''' this file.
    ''' </summary>
    Private Sub CHANNEL1ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL1ToolStripMenuItem2.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV DOCUMENTARIES - CHANNEL 1 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/DOCUMENTARY_24_7_USA.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Documentaries channel 2; its page file differs from the channel 3 documentary page only by
    ''' the "_2" in the name.
    ''' </summary>
    Private Sub CHANNEL2ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL2ToolStripMenuItem2.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV DOCUMENTARIES - CHANNEL 2 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/DOWN_THE_RABBIT_HOLE_USA_DOCUMENTARY.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Documentaries channel 3 sits under the "1" suffix, the reverse of channel 2, where "1" is
    ''' the movie station.
    ''' </summary>
    Private Sub CHANNEL3ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL3ToolStripMenuItem1.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV DOCUMENTARIES - CHANNEL 3 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/DOWN_THE_RABBIT_HOLE_2_USA_DOCUMENTARY.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Cartoons channel 6 has no suffix; "1" is movies and "2" is documentaries, the same pairing
    ''' as channel 5.
    ''' </summary>
    Private Sub CHANNEL6ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL6ToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV CARTOONS - CHANNEL 6 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/ELDUSTMANS_CARTOONS_USA.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Movies channel 3; a click closes any open station window, even one from another category,
    ''' because all stations share Form4.
    ''' </summary>
    Private Sub CHANNEL3ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL3ToolStripMenuItem2.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV MOVIES - CHANNEL 3 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/HORROR_AND_THRILLER_MOVIES.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Of the three channel 4 stations, documentaries has the "1" suffix, cartoons none, and movies
    ''' "2".
    ''' </summary>
    Private Sub CHANNEL4ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL4ToolStripMenuItem1.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV DOCUMENTARIES - CHANNEL 4 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/JTV_NATURE_USA.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' The download replaces the temp file's contents in full, so switching here from another
    ''' station leaves none of its markup behind.
    ''' </summary>
    Private Sub CHANNEL4ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL4ToolStripMenuItem2.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV MOVIES - CHANNEL 4 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/MASTER_FLIXX_MOVIES_USA.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' If DownloadPage returns an empty string or Nothing, the concatenation still succeeds and the
    ''' file holds only the marker line, which the browser then opens.
    ''' </summary>
    Private Sub CHANNEL5ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL5ToolStripMenuItem1.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV MOVIES - CHANNEL 5 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/MEGAHIT_MOVIES_USA.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' The browser loads the local temp file rather than the remote URL, so its document address is
    ''' the file path, not the station's address.
    ''' </summary>
    Private Sub CHANNEL6ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL6ToolStripMenuItem1.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV MOVIES - CHANNEL 6 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/MGM_MOVIES.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Movies channel 7 uses the unsuffixed CHANNEL7 item; cartoons channel 7 is "1" and
    ''' documentaries channel 7 is "2".
    ''' </summary>
    Private Sub CHANNEL7ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL7ToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV MOVIES - CHANNEL 7 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/MOVIENIGHT_USA.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Movies channel 8 loads MOVIES_USA, a different page from the RANDOM_MOVIES_USA used by
    ''' channel 11.
    ''' </summary>
    Private Sub CHANNEL8ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL8ToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV MOVIES - CHANNEL 8 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/MOVIES_USA.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Handlers in this file are not grouped by category, so this news station sits among movie
    ''' stations; search by caption to find a station.
    ''' </summary>
    Private Sub MSNBCToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MSNBCToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV NEWS - MSNBC : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/MSNBC_USA.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Each click writes its page before navigating, and clicks run one after another on the UI
    ''' thread, so two quick clicks end on the page written last.
    ''' </summary>
    Private Sub CHANNEL9ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL9ToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV MOVIES - CHANNEL 9 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/PIPER_TV_MOVIES.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Cartoons channel 7 under the "1" suffix. The caption is set after Show, so the new window
    ''' first appears with its starting title.
    ''' </summary>
    Private Sub CHANNEL7ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL7ToolStripMenuItem1.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV CARTOONS - CHANNEL 7 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/POKEMON_USA.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Movies channel 10's file RANDOM_MOVIES differs from channel 11's RANDOM_MOVIES_USA only by
    ''' the _USA ending.
    ''' </summary>
    Private Sub CHANNEL10ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL10ToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV MOVIES - CHANNEL 10 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/RANDOM_MOVIES.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' As in every CHANNEL handler here, the caption's channel number matches the number in the
    ''' control name, while the suffix does not fix the category.
    ''' </summary>
    Private Sub CHANNEL11ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL11ToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV MOVIES - CHANNEL 11 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/RANDOM_MOVIES_USA.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' TV show stations name the show in both the control and the caption rather than using a
    ''' channel number.
    ''' </summary>
    Private Sub RETROLOUNGEToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RETROLOUNGEToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV TV SHOWS - RETRO LOUNGE : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/RETRO_LOUNGE_USA_TV_SHOWS.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Documentaries channel 5 under the "2" suffix, matching channel 6, where "1" is movies and
    ''' "2" is documentaries.
    ''' </summary>
    Private Sub CHANNEL5ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL5ToolStripMenuItem2.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV DOCUMENTARIES - CHANNEL 5 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/ROOM_101_USA_DOCUMENTARY.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Navigate does not wait for the page to finish loading, so this handler returns while
    ''' WebBrowser1 is still loading.
    ''' </summary>
    Private Sub CHANNEL6ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL6ToolStripMenuItem2.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV DOCUMENTARIES - CHANNEL 6 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/SE7EN_USA_DOCUMENTARY.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' The marker line always comes before the downloaded markup, so anything the page expects at
    ''' the very start of the file follows the marker.
    ''' </summary>
    Private Sub SEINFELDToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SEINFELDToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV TV SHOWS - SEINFELD : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/SEINFELD_USA_TV_SHOWS.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' With the marker, scripts and content in this page run under the Internet zone settings of
    ''' the user's machine rather than Local Machine settings.
    ''' </summary>
    Private Sub STARTREKToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles STARTREKToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV TV SHOWS - STAR TREK : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/STARTREK_USA.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' The apostrophe in this caption sits inside a string literal, so it does not start a Visual
    ''' Basic comment.
    ''' </summary>
    Private Sub THAT70SSHOWToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles THAT70SSHOWToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV TV SHOWS - THAT 70'S SHOW : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/THAT_70S_SHOW_USA.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' None of these handlers deletes the temp file, so it stays in the temp folder after Form4 is
    ''' closed.
    ''' </summary>
    Private Sub THECOMEDYNETWORKToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles THECOMEDYNETWORKToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV TV SHOWS - THE COMEDY NETWORK : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/THE_COMEDY_NETWORK_USA_TV_SHOWS.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' The "2" suffix holds documentaries for channels 2, 5, 6 and 7 but movies for channels 3 and
    ''' 4.
    ''' </summary>
    Private Sub CHANNEL7ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles CHANNEL7ToolStripMenuItem2.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV DOCUMENTARIES - CHANNEL 7 : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/THE_TRUTH_CHANNEL_USA_DOCUMENTARY.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' The only weather station. Adding another station means copying a handler and changing its
    ''' Handles clause, caption and URL together.
    ''' </summary>
    Private Sub THEWEATHERCHANNELToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles THEWEATHERCHANNELToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = Chr(34)
        Form4.Show()
        Form4.Text = "JTV WEATHER - THE WEATHER CHANNEL : : EXTRA"
        Dim myString As String = DownloadPage("http://channels.example/extra/jtv/THE_WEATHER_CHANNEL_USA.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & myString, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

End Class
