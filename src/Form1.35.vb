' Handles events for a form that plays television streams in a Windows Media Player control and
' keeps a list of favorites. Each channel menu handler blanks the Flash control and raises the
' player and its controls to the top. It then points the player at a hosted .asx playlist and
' shows the channel's caption in Label2. The FAVORITES list box is the shared state: Form1_Load
' fills it from per-user settings and from a .ypf file given on the command line, the buttons and
' menu items edit, save and load it, and Form1_Closing writes it back. Load also registers the
' .ypf file type, so opening such a file starts this program with the file's path.
Imports System.IO
Imports System.Windows
Imports System.Net
Imports AxWMPLib
Imports WMPLib
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Registry Stuff

    Private Sub KANALDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KANALDToolStripMenuItem.Click
        ' Sets the Flash control's Movie to a single double-quote character, which replaces
        ' whatever movie path it held before the player is brought forward.
        Flash1.Movie = Chr(34)
        ' The order of these calls matters, because each control raised later sits above the ones
        ' raised before it. The buttons, label and text box therefore stay visible on top of the
        ' player instead of being hidden behind it.
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        ' Setting URL makes the player open the .asx playlist and follow it to the stream.
        ' Playback starts by itself unless the control's autoStart setting has been turned off.
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/KanalDSRB.asx?attredirects=0&d=1"
        ' Captions follow one pattern: the channel name, then " : : ", then a group code that
        ' matches the playlist folder. Here SRB goes with the Serbian folder in the URL.
        Label2.Text = "KANAL D : : SRB"
    End Sub

    ''' <summary>
    ''' Same steps as the KANAL D handler; only the playlist file and the caption differ. The HQ and
    ''' LQ versions of a channel are separate playlists, each with its own menu item.
    ''' </summary>
    Private Sub KOPERNIKUSHQToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KOPERNIKUSHQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/KOPERNIKUSHQSRB.asx?attredirects=0&d=1"
        Label2.Text = "KOPERNIKUS HQ : : SRB"
    End Sub

    ''' <summary>
    ''' Low-quality version of the handler above. Only the HQ/LQ part of the file name and caption
    ''' changes.
    ''' </summary>
    Private Sub KOPERNIKUSLQToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KOPERNIKUSLQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/KOPERNIKUSLQSRB.asx?attredirects=0&d=1"
        Label2.Text = "KOPERNIKUS LQ : : SRB"
    End Sub

    Private Sub TVLAKIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TVLAKIToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/LakiSRB.asx?attredirects=0&d=1"
        Label2.Text = "TV LAKI : : SRB"
    End Sub

    ''' <summary>
    ''' TV LAV has a second handler further down, for TVLAVHQ, that loads a different HQ playlist.
    ''' </summary>
    Private Sub TVLAVToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TVLAVToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/LavSRB.asx?attredirects=0&d=1"
        Label2.Text = "TV LAV : : SRB"
    End Sub

    Private Sub TVLESKOVACToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TVLESKOVACToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/LESKOVACSRB.asx?attredirects=0&d=1"
        Label2.Text = "TV LESKOVAC : : SRB"
    End Sub

    Private Sub MGMCHANNELToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles MGMCHANNELToolStripMenuItem1.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/MGMSRB.asx?attredirects=0&d=1"
        Label2.Text = "MGM CHANNEL : : SRB"
    End Sub

    Private Sub NTVNISToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NTVNISToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/NTVNISSRB.asx?attredirects=0&d=1"
        Label2.Text = "NTV NIS : : SRB"
    End Sub

    Private Sub TVPALMAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TVPALMAToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/PalmaSRB.asx?attredirects=0&d=1"
        Label2.Text = "TV PALMA : : SRB"
    End Sub

    Private Sub PANNONRTVHQToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PANNONRTVHQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/PANNONRTVHQSRB.asx?attredirects=0&d=1"
        Label2.Text = "PANNON RTV HQ : : SRB"
    End Sub

    Private Sub PINKMUSICToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PINKMUSICToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/PinkMusicSRB.asx?attredirects=0&d=1"
        Label2.Text = "PINK MUSIC : : SRB"
    End Sub

    ''' <summary>
    ''' The HQ and plain RT KRAGUJEVAC items load different playlists. This one is
    ''' RTKRAGUJEVACHQSRB, while the plain item uses a shorter RTKSRB file name.
    ''' </summary>
    Private Sub RTKRAGUJEVACHQToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RTKRAGUJEVACHQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/RTKRAGUJEVACHQSRB.asx?attredirects=0&d=1"
        Label2.Text = "RT KRAGUJEVAC HQ : : SRB"
    End Sub

    Private Sub RTKRAGUJEVACToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RTKRAGUJEVACToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/RTKSRB.asx?attredirects=0&d=1"
        Label2.Text = "RT KRAGUJEVAC : : SRB"
    End Sub

    Private Sub RTS1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RTS1ToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/RTS1SRB.asx?attredirects=0&d=1"
        Label2.Text = "RTS 1 : : SRB"
    End Sub

    Private Sub RTSSATToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RTSSATToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/RTSSATSRB.asx?attredirects=0&d=1"
        Label2.Text = "RTS SAT : : SRB"
    End Sub

    Private Sub RTV1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RTV1ToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/RTV1SRB.asx?attredirects=0&d=1"
        Label2.Text = "RTV 1 : : SRB"
    End Sub

    Private Sub RTV2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RTV2ToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/RTV2SRB.asx?attredirects=0&d=1"
        Label2.Text = "RTV 2 : : SRB"
    End Sub

    Private Sub RTVCARICINGRADHQToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RTVCARICINGRADHQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/RTVCARICINGRADHQSRB.asx?attredirects=0&d=1"
        Label2.Text = "RTV CARICIN GRAD HQ : : SRB"
    End Sub

    Private Sub RTVCITYHQToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RTVCITYHQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/RTVCITYHQSRB.asx?attredirects=0&d=1"
        Label2.Text = "RTV CITY HQ : : SRB"
    End Sub

    Private Sub RTVKISSHQToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RTVKISSHQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/RTVKISSHQSRB.asx?attredirects=0&d=1"
        Label2.Text = "RTV KISS HQ : : SRB"
    End Sub

    Private Sub RTVKISSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RTVKISSToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/RTVKISSSRB.asx?attredirects=0&d=1"
        Label2.Text = "RTV KISS : : SRB"
    End Sub

    ''' <summary>
    ''' TV SOKO also has an HQ item further down that uses its own playlist file.
    ''' </summary>
    Private Sub TVSOKOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TVSOKOToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/SokoSRB.asx?attredirects=0&d=1"
        Label2.Text = "TV SOKO : : SRB"
    End Sub

    Private Sub STUDIOBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles STUDIOBToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/StudioBSRB.asx?attredirects=0&d=1"
        Label2.Text = "STUDIO B : : SRB"
    End Sub

    Private Sub TOPMUSICToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TOPMUSICToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/TopMusicSRB.asx?attredirects=0&d=1"
        Label2.Text = "TOP MUSIC : : SRB"
    End Sub

    Private Sub TOPSHOPTVHQToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TOPSHOPTVHQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/TOPSHOPTVHQSRB.asx?attredirects=0&d=1"
        Label2.Text = "TOP SHOP TV HQ : : SRB"
    End Sub

    Private Sub TOPSHOPTVLQToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TOPSHOPTVLQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/TOPSHOPTVLQSRB.asx?attredirects=0&d=1"
        Label2.Text = "TOP SHOP TV LQ : : SRB"
    End Sub

    Private Sub TRAVELCHANNELToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TRAVELCHANNELToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/TRAVELCHANNELSRB.asx?attredirects=0&d=1"
        Label2.Text = "TRAVEL CHANNEL : : SRB"
    End Sub

    Private Sub TVDUGAHQToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TVDUGAHQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/TVDUGAHQSRB.asx?attredirects=0&d=1"
        Label2.Text = "TV DUGA HQ : : SRB"
    End Sub

    Private Sub TVGALAKSIJA32HQToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TVGALAKSIJA32HQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/TVGALAKSIJA32HQSRB.asx?attredirects=0&d=1"
        Label2.Text = "TV GALAKSIJA 32 HQ : : SRB"
    End Sub

    Private Sub TVJERINAHQToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TVJERINAHQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/TVJERINAHQSRB.asx?attredirects=0&d=1"
        Label2.Text = "TV JERINA HQ : : SRB"
    End Sub

    Private Sub TVK9HQToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TVK9HQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/TVK9HQSRB.asx?attredirects=0&d=1"
        Label2.Text = "TVK 9 HQ : : SRB"
    End Sub

    ''' <summary>
    ''' High-quality version of the TV LAV item above, with the same steps and a separate playlist
    ''' file.
    ''' </summary>
    Private Sub TVLAVHQToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TVLAVHQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/TVLAVHQSRB.asx?attredirects=0&d=1"
        Label2.Text = "TV LAV HQ : : SRB"
    End Sub

    Private Sub TVSOKOHQToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TVSOKOHQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/TVSOKOHQSRB.asx?attredirects=0&d=1"
        Label2.Text = "TV SOKO HQ : : SRB"
    End Sub

    Private Sub TVTRENDHQToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TVTRENDHQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/TVTRENDHQSRB.asx?attredirects=0&d=1"
        Label2.Text = "TV TREND HQ : : SRB"
    End Sub

    Private Sub VOASERBIANToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VOASERBIANToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/VOASERBIANSRB.asx?attredirects=0&d=1"
        Label2.Text = "VOA SERBIAN : : SRB"
    End Sub

    ''' <summary>
    ''' The menu item's name has no HQ, but both the playlist file and the caption used here are the
    ''' HQ ones.
    ''' </summary>
    Private Sub TVVLASOTINCEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TVVLASOTINCEToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/srbijasx/TVVLASOTINCEHQSRB.asx?attredirects=0&d=1"
        Label2.Text = "TV VLASOTINCE HQ : : SRB"
    End Sub

    ''' <summary>
    ''' The first handler outside the Serbian group. Its playlist comes from the Croatian folder and
    ''' its caption ends in HRV, while the file name itself ends in CRO.
    ''' </summary>
    Private Sub Z1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Z1ToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/hrvatskasx/Z1LQCRO.asx?attredirects=0&d=1"
        Label2.Text = "Z1 LQ : : HRV"
    End Sub

    ''' <summary>
    ''' Uses the extras folder, and the caption group is EXTRA rather than a country code.
    ''' </summary>
    Private Sub DWTVENGLISHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DWTVENGLISHToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/xtras/DW-TVENGLISH.asx?attredirects=0&d=1"
        Label2.Text = "DW-TV ENGLISH : : EXTRA"
    End Sub

    ''' <summary>
    ''' Loads its playlist from the Macedonian folder and captions it with MKD.
    ''' </summary>
    Private Sub KAMERASTRUMICAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KAMERASTRUMICAToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/makedonijasx/KAMERASTRUMICAMKD.asx?attredirects=0&d=1"
        Label2.Text = "KAMERA STRUMICA : : MKD"
    End Sub

    ''' <summary>
    ''' Another EXTRA item from the extras folder, handled the same way as DW-TV ENGLISH.
    ''' </summary>
    Private Sub KIYATVToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KIYATVToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://sites.google.com/site/evvano/extra/xtras/KIYATV.asx?attredirects=0&d=1"
        Label2.Text = "KIYA TV : : EXTRA"
    End Sub

    ''' <summary>
    ''' Fetches the published version text and compares it with this build's version. A failed
    ''' request shows its error message and ends the check.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Holds the whole response body. It is only read after the request has succeeded, because
        ' the Catch exits before the comparison.
        Dim newversion As String
        Dim currentversion As String

        ' Create only builds the request; nothing goes over the network until GetResponse is
        ' called below.
        Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("http://sites.google.com/site/evvano/currentversion.txt?attredirects=0&d=1")
        Try
            ' Both Using blocks close the reader and the response even if reading throws, which
            ' releases the connection.
            Using response As System.Net.WebResponse = request.GetResponse()
                Using reader As System.IO.StreamReader = New System.IO.StreamReader(response.GetResponseStream())
                    ' Reads the entire body, including any trailing newline. That is why the
                    ' comparison below tests containment: an exact equality check would fail on
                    ' such whitespace.
                    newversion = reader.ReadToEnd()
                End Using
            End Using
        Catch ex As System.Net.WebException
            ' Only WebException is caught, which covers failures such as an unreachable host or an
            ' HTTP error status. Any other exception type passes up to the caller.
            System.Windows.Forms.MessageBox.Show(ex.Message)
            Exit Sub
        End Try


        ' ProductVersion comes from the assembly's version attributes and has a form such as
        ' 1.0.0.0.
        currentversion = Application.ProductVersion

        If newversion.Contains(currentversion) Then
            ' Show opens the dialog without blocking, so this handler returns at once and the main
            ' form stays usable.
            Dialog3.Show()
        Else
            Dialog2.Show()
        End If

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Raises the web browser over the other controls and puts the country selector back to its
        ' prompt text.
        WebBrowser1.BringToFront()
        ComboBox1.Text = "SELECT COUNTRY"
    End Sub

    ''' <summary>
    ''' Any width below 900 counts as closed: the form widens to 900 and the panel opens.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If Me.Width < 900 Then
            Me.Width = 900
            FAVORITES.BringToFront()
            Button9.BringToFront()
            Button11.BringToFront()
            Button12.BringToFront()
            Button13.BringToFront()
            Button14.BringToFront()
            Button15.BringToFront()
            ' Button3's caption is changed only when this block has just widened the form.
            Button3.Text = "<"
            ComboBox1.Text = "SELECT COUNTRY"
        End If

        ' Also true right after the block above, once the width reads 900, so the raise steps then
        ' run a second time. A form wider than 900 skips both blocks and nothing changes.
        If Me.Width = 900 Then
            FAVORITES.BringToFront()
            Button9.BringToFront()
            Button11.BringToFront()
            Button12.BringToFront()
            Button13.BringToFront()
            Button14.BringToFront()
            Button15.BringToFront()
            ComboBox1.Text = "SELECT COUNTRY"
        End If


    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Count As Integer
        Dim Item As String
        ' Navigate only starts loading the page in the background, so the rest of Load runs
        ' without waiting for it.
        WebBrowser1.Navigate(New Uri("http://sites.google.com/site/evvano/smallchat.html"))

        ' CreateSubKey opens the key if it already exists, so running this on every start writes
        ' the same values again instead of failing. An empty value name sets the key's default
        ' value, and for .ypf that default is the file-type key created on the next line.
        My.Computer.Registry.ClassesRoot.CreateSubKey(".ypf").SetValue("", "EVVANO PLAYER FAVORITES")
        ' The command puts quotes around both the executable path and %1, so the shell passes a
        ' file path that contains spaces as a single argument. Load reads that argument back
        ' further down.
        My.Computer.Registry.ClassesRoot.CreateSubKey("EVVANO PLAYER FAVORITES\shell\open\command").SetValue("", Chr(34) & Application.ExecutablePath & Chr(34) & " " & Chr(34) & "%1" & Chr(34))
        ' Gives .ypf files the executable's own icon.
        My.Computer.Registry.ClassesRoot.CreateSubKey("EVVANO PLAYER FAVORITES\DefaultIcon").SetValue("", Application.ExecutablePath)

        ' Clear the list.
        FAVORITES.Items.Clear()

        ' Load the items.
        Count = 0
        ' Reads Item0, Item1 and so on, stopping at the first key that is missing or empty, since
        ' GetSetting then returns the empty default passed here. Example: if only Item0 and Item1
        ' are stored, the third read returns an empty string and the list ends up with two
        ' entries.
        Do
            ' Get the next entry.
            Item = GetSetting(APP_NAME, SECTION_NAME, "Item" & Count.ToString(), "")
            ' A saved favorite that is an empty string also ends the loop, so any entries stored
            ' after it are not loaded.
            If Item.Length = 0 Then Exit Do
            ' Display the item.
            FAVORITES.Items.Add(Item)
            Count += 1
        Loop

        ' Opening a .ypf file runs the registered command with its path in place of %1. Its lines
        ' replace the list, as Favorites > Load does.
        Dim ypf As String = String.Join(" ", My.Application.CommandLineArgs)
        ' With no command-line arguments the joined text is empty and this test fails, so the list
        ' loaded from settings is kept. Joining the arguments with spaces rebuilds a path that
        ' arrived split at its spaces because it was not quoted.
        If ypf.EndsWith(".ypf", StringComparison.OrdinalIgnoreCase) Then
            FAVORITES.Items.Clear()
            ' ReadAllLines keeps blank lines, and they become empty entries. A file that is
            ' missing or cannot be read throws an exception here.
            FAVORITES.Items.AddRange(IO.File.ReadAllLines(ypf))
        End If

    End Sub

    ''' <summary>
    ''' Nothing here sets e.Cancel, so the form always goes on closing once this handler has
    ''' finished.
    ''' </summary>
    Private Sub Form1_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ' Delete existing entries.
        Try
            ' Deleting the whole section first stops old keys from surviving. Example: if five
            ' items were saved before and three are saved now, Item3 and Item4 would otherwise
            ' remain and be loaded again on the next start. DeleteSetting raises an error when the
            ' section does not exist yet, and the empty Catch absorbs it.
            DeleteSetting(APP_NAME, SECTION_NAME)
        Catch ex As Exception
        End Try

        ' Add the items.
        Dim i As Integer
        For i = 0 To FAVORITES.Items.Count - 1
            ' Keys are numbered from 0 with no gaps, matching the read loop in Form1_Load. Each
            ' item is stored as its ToString text.
            SaveSetting(APP_NAME, SECTION_NAME, "Item" & i.ToString(), FAVORITES.Items(i).ToString())
        Next i
        ' Deletes a file at a fixed path on drive C if it exists.
        If IO.File.Exists("C:\ychat.html") = True Then IO.File.Delete("C:\ychat.html")
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' The selection check keeps SelectedIndex from being -1, which RemoveAt would reject. In a
        ' list that allows several selections, SelectedIndex gives the lowest one, so only that
        ' item is removed.
        If FAVORITES.SelectedItems.Count > 0 Then
            FAVORITES.Items.RemoveAt(FAVORITES.SelectedIndex)
        End If
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim savefile As New SaveFileDialog
        savefile.Filter = "EVVANO PLAYER FAVORITES (.ypf) | *.ypf"
        If savefile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim writer As System.IO.StreamWriter
            ' False means overwrite: an existing file is truncated rather than added to.
            writer = My.Computer.FileSystem.OpenTextFileWriter(savefile.FileName, False)
            For i As Integer = 0 To FAVORITES.Items.Count - 1
                ' Writes each item as one line, the layout that the Load buttons and the
                ' command-line path in Form1_Load read back.
                writer.WriteLine(FAVORITES.Items(i))
            Next
            writer.Close()
        End If
    End Sub


    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Dim openfile As New OpenFileDialog
        openfile.Filter = "EVVANO PLAYER FAVORITES (.ypf) | *.ypf"
        If openfile.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Clears the list before reading, so the file's lines replace the list instead of
            ' being added after it.
            FAVORITES.Items.Clear()
            Dim reader As IO.StreamReader
            reader = My.Computer.FileSystem.OpenTextFileReader(openfile.FileName)
            ' EndOfStream is checked before each ReadLine. An empty file leaves the list empty,
            ' and every line, blank ones included, becomes an entry.
            While Not reader.EndOfStream
                FAVORITES.Items.Add(reader.ReadLine)
            End While
            reader.Close()
        End If
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' Only empties the list on screen. The stored settings change when Form1_Closing writes
        ' the list back.
        FAVORITES.Items.Clear()
    End Sub


    ''' <summary>
    ''' Same steps as Button11: every item is written as a line, overwriting the chosen file.
    ''' </summary>
    Private Sub SAVEFAVORITESToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SAVEFAVORITESToolStripMenuItem.Click
        Dim savefile As New SaveFileDialog
        savefile.Filter = "EVVANO PLAYER FAVORITES (.ypf) | *.ypf"
        If savefile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim writer As System.IO.StreamWriter
            writer = My.Computer.FileSystem.OpenTextFileWriter(savefile.FileName, False)
            For i As Integer = 0 To FAVORITES.Items.Count - 1
                writer.WriteLine(FAVORITES.Items(i))
            Next
            writer.Close()
        End If
    End Sub

    ''' <summary>
    ''' Unlike Button12, this does not clear the list first, so the file's lines are added after the
    ''' entries already there.
    ''' </summary>
    Private Sub LOADFAVORITESToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LOADFAVORITESToolStripMenuItem.Click
        Dim openfile As New OpenFileDialog
        openfile.Filter = "EVVANO PLAYER FAVORITES (.ypf) | *.ypf"
        If openfile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim reader As IO.StreamReader
            reader = My.Computer.FileSystem.OpenTextFileReader(openfile.FileName)
            While Not reader.EndOfStream
                FAVORITES.Items.Add(reader.ReadLine)
            End While
            reader.Close()
        End If
    End Sub

    Private Sub CLEARLISTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CLEARLISTToolStripMenuItem.Click
        ' Same as Button13. The stored copy is rewritten when the form closes.
        FAVORITES.Items.Clear()
    End Sub

    Private Sub REMOVEFROMFAVORITESToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles REMOVEFROMFAVORITESToolStripMenuItem.Click
        ' Same guard and removal as Button9: nothing happens when nothing is selected.
        If FAVORITES.SelectedItems.Count > 0 Then
            FAVORITES.Items.RemoveAt(FAVORITES.SelectedIndex)
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected item one place up by inserting a copy above it and then removing the
    ''' original, which the insert has pushed down by one, so it is removed two places below the
    ''' copy. Example: with A, B, C and B selected (1), inserting at 0 gives B, A, B, C. Removing
    ''' index 2 gives B, A, C, and the selection is set to 0.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' SelectedIndex > 0 rules out both the top item, which cannot move up, and -1, which means
        ' nothing is selected.
        If (FAVORITES.SelectedItems.Count > 0) AndAlso (FAVORITES.SelectedIndex > 0) Then
            Dim insertion_index As Integer = FAVORITES.SelectedIndex - 1
            FAVORITES.Items.Insert(insertion_index, FAVORITES.SelectedItem)
            FAVORITES.Items.RemoveAt(insertion_index + 2)
            FAVORITES.SelectedIndex = insertion_index
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected item one place down. A copy is inserted two places below it, and then the
    ''' original is removed; the original keeps its index because the insert lands after it.
    ''' Example: with A, B, C and A selected (0), inserting at 2 gives A, B, A, C, and removing
    ''' index 0 gives B, A, C, with the selection set to 1.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If (FAVORITES.SelectedItems.Count > 0) AndAlso ( _
            FAVORITES.SelectedIndex < FAVORITES.Items.Count - 1) Then
            ' The last item is excluded by the test above. For the second-to-last item,
            ' insertion_index equals Count, and Insert at Count adds the copy at the end.
            Dim insertion_index As Integer = FAVORITES.SelectedIndex + 2
            FAVORITES.Items.Insert(insertion_index, FAVORITES.SelectedItem)
            ' SelectedIndex still points at the original here, because the copy was inserted below
            ' it.
            FAVORITES.Items.RemoveAt(FAVORITES.SelectedIndex)
            ' After the removal, the copy sits one place above insertion_index, which is why one
            ' is subtracted.
            FAVORITES.SelectedIndex = insertion_index - 1
        End If
    End Sub

    Private Sub MOVESELECTEDUPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MOVESELECTEDUPToolStripMenuItem.Click
        ' Same move as Button14. The SelectedIndex > 0 test on its own already rules out having no
        ' selection, since that reports -1.
        If (FAVORITES.SelectedIndex > 0) Then
            Dim insertion_index As Integer = FAVORITES.SelectedIndex - 1
            FAVORITES.Items.Insert(insertion_index, FAVORITES.SelectedItem)
            FAVORITES.Items.RemoveAt(insertion_index + 2)
            FAVORITES.SelectedIndex = insertion_index
        End If
    End Sub

End Class
