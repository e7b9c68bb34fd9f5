' Handlers for the main form's menus and buttons. Two buttons drop context menus beneath
' themselves. Each film item stops the wmp media player, raises the Flash1 player above it, writes
' a title into Label2 and points Flash1 at an online video. Opening a local file does the reverse:
' it clears Flash1, raises wmp together with its controls and loads the chosen path, so the two
' players take turns on top purely by z-order. The game, TV program and about items each show
' another form modelessly, chat, favorites and help widen the form to 900 and raise one panel, and
' the two theme items recolor a fixed set of controls and check exactly one of eight theme menu
' items.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub FILM_Click(sender As Object, e As EventArgs) Handles FILM.Click

        ' The offset is in FILM's own client coordinates, so (0, FILM.Height) puts the menu's
        ' top-left corner at the button's bottom-left corner; with a 30 px tall button the menu
        ' opens 30 px below the button's top edge and lines up with its left side.
        ContextMenuFILM.Show(FILM, 0, FILM.Height)

    End Sub



    Private Sub WHENTHEMOORSRULEDINEUROPEToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles WHENTHEMOORSRULEDINEUROPEToolStripMenuItem.Click
        ' Every film handler below runs the same four steps in this order. wmp is stopped first so
        ' a local file started from the open-file item does not keep playing sound underneath the
        ' online video.
        wmp.Ctlcontrols.stop()
        ' The open-file handler raises wmp over Flash1, so Flash1 must be raised again here or the
        ' video would load hidden behind wmp.
        Flash1.BringToFront()
        ' Label2 uses the pattern "TITLE : : VIDEO" while Flash1 is showing; the open-file handler
        ' puts the player name back when wmp takes over.
        Label2.Text = "WHEN THE MOORS RULED IN EUROPE : : VIDEO"
        ' Assigning Movie loads the Flash player at this address; docid picks the video, and the
        ' autoplay=true and fs=true query values ask the player to start at once and to allow full
        ' screen, so playback needs no extra click.
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=-768956312207897325&autoplay=true&fs=true"


    End Sub

    ''' <summary>
    ''' Same sequence as the handler above; only the label title and the docid in the address differ
    ''' between film items.
    ''' </summary>
    Private Sub WHYWEFIGHTToolStripMenuItem2_Click_1(sender As Object, e As EventArgs) Handles WHYWEFIGHTToolStripMenuItem2.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "WHY WE FIGHT : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=9219858826421983682&autoplay=true&fs=true"


    End Sub

    Private Sub NUCLEARFUSIONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NUCLEARFUSIONToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' The title shown in Label2 does not have to match the menu item's name; the label text is
        ' written out in full in each handler.
        Label2.Text = "AN EXPERIMENT TO SAVE THE WORLD : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=8817177531080616947&autoplay=true&fs=true"


    End Sub

    Private Sub THEHISTORYOFHACKINGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEHISTORYOFHACKINGToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE SECRET HISTORY OF HACKING : : VIDEO"
        ' Label2 text and the menu item name differ here too, so renaming a menu item changes
        ' neither the caption nor the video.
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=5464925144369700635&autoplay=true&fs=true"


    End Sub

    Private Sub THEBETRAYEDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEBETRAYEDToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE BETRAYED : : VIDEO"
        ' The docid here starts with a minus sign; it is part of the id text in the query string
        ' and has to stay in the address as written.
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=-7833166317264817428&autoplay=true&fs=true"


    End Sub

    Private Sub DANGEROUSKNOWLEDGEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DANGEROUSKNOWLEDGEToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "DANGEROUS KNOWLEDGE : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=-5122859998068380459&autoplay=true&fs=true"


    End Sub

    Private Sub HITLERSPRIVATEWORLDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HITLERSPRIVATEWORLDToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "HITLER'S PRIVATE WORLD : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=2763127556620650689&autoplay=true&fs=true"


    End Sub

    Private Sub REVOLUTIONOSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles REVOLUTIONOSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "REVOLUTION OS : : VIDEO"
        ' Every video address in this file has the same shape, so adding a film means copying one
        ' handler and changing only the title and the docid.
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=7707585592627775409&autoplay=true&fs=true"


    End Sub
    Private Sub MOONFORSALEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MOONFORSALEToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "MOON FOR SALE : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=3931004440707682179&autoplay=true&fs=true"

    End Sub

    Private Sub DELIVERUSFROMEVILToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DELIVERUSFROMEVILToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "DELIVER US FROM EVIL : : VIDEO"
        ' Because Movie is simply replaced, picking another film while one is playing switches
        ' straight to the new video without any separate unload step.
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=7745088455537169028&autoplay=true&fs=true"

    End Sub

    Private Sub NAZIAMERICAASECRETHISTORYToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NAZIAMERICAASECRETHISTORYToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "NAZI AMERICA - A SECRET HISTORY : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=4861099270516462721&autoplay=true&fs=true"

    End Sub

    Private Sub THEOCCULTHISTORYOFTHETHIRDREICHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEOCCULTHISTORYOFTHETHIRDREICHToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE OCCULT HISTORY OF THE THIRD REICH : : VIDEO"
        ' Each handler is bound by its own Handles clause, so a new menu item needs its own
        ' handler or a Handles entry; nothing in this file looks up films by name.
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=-8577133538183471845&autoplay=true&fs=true"

    End Sub

    Private Sub THEROSWELLINCIDENTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEROSWELLINCIDENTToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE ROSWELL INCIDENT : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=9182185773538640886&autoplay=true&fs=true"

    End Sub

    Private Sub STALINMANOFSTEELToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles STALINMANOFSTEELToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "STALIN - MAN OF STEEL : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=-9118985704353138889&autoplay=true&fs=true"

    End Sub

    Private Sub GOLDENGATEBRIDGEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GOLDENGATEBRIDGEToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "GOLDEN GATE BRIDGE : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=379019092644463620&autoplay=true&fs=true"

    End Sub

    Private Sub WARRIORSOFTHEFRENCHFOREIGNLEGIONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WARRIORSOFTHEFRENCHFOREIGNLEGIONToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "WARRIORS OF THE FRENCH FOREIGN LEGION : : VIDEO"
        ' Stopping wmp again when it is already stopped, such as when switching from one film to
        ' another, has no further effect.
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=-1892417642639809097&autoplay=true&fs=true"

    End Sub
    Private Sub SECRETSPACEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SECRETSPACEToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "SECRET SPACE : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=852192118417857649&autoplay=true&fs=true"

    End Sub

    Private Sub STOLENKOSOVOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles STOLENKOSOVOToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "STOLEN KOSOVO : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=5754967967073464608&autoplay=true&fs=true"

    End Sub

    Private Sub OCTOPUSVOLCANOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OCTOPUSVOLCANOToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "OCTOPUS VOLCANO : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=2192137187523599922&autoplay=true&fs=true"

    End Sub
    Private Sub THEULTIMATEPREDATORSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEULTIMATEPREDATORSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE ULTIMATE PREDATORS : : VIDEO"
        ' From here on the film handlers follow the same four-step pattern with only the title and
        ' docid changed.
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=3882529307936397855&autoplay=true&fs=true"

    End Sub

    Private Sub THEENDOFANERATASHKENTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEENDOFANERATASHKENTToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE END OF AN ERA - TASHKENT : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=1860627966471159905&autoplay=true&fs=true"

    End Sub

    Private Sub THETRUESTORYOFBLACKHAWKDOWNToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THETRUESTORYOFBLACKHAWKDOWNToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE TRUE STORY OF BLACK HAWK DOWN : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=-3073834573272072999&autoplay=true&fs=true"

    End Sub

    Private Sub WELCOMETONORTHKOREAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WELCOMETONORTHKOREAToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "WELCOME TO NORTH KOREA : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=-3742145385913859804&autoplay=true&fs=true"

    End Sub

    Private Sub THEDOOMSDAYCODEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEDOOMSDAYCODEToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE DOOMSDAY CODE : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=6439295521791525424&autoplay=true&fs=true"

    End Sub

    Private Sub SUPERMASSIVEBLACKHOLESToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SUPERMASSIVEBLACKHOLESToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "SUPERMASSIVE BLACK HOLES : : VIDEO"
        ' As above, a negative docid is passed through unchanged as part of the query string.
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=-3834632996973653146&autoplay=true&fs=true"

    End Sub

    Private Sub ALIENPLANETToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ALIENPLANETToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ALIEN PLANET : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=-3106679767514635043&autoplay=true&fs=true"

    End Sub

    Private Sub GENGHISKHANToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GENGHISKHANToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "GENGHIS KHAN : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=-3576634072233816260&autoplay=true&fs=true"

    End Sub

    Private Sub UFOTHEGREATESTSTORYEVERDENIEDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UFOTHEGREATESTSTORYEVERDENIEDToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "UFO - THE GREATEST STORY EVER DENIED : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=-5980990221766439646&autoplay=true&fs=true"

    End Sub

    Private Sub ITALIANFASCISMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ITALIANFASCISMToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ITALIAN FASCISM : : VIDEO"
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=2641956326667385766&autoplay=true&fs=true"

    End Sub
    Private Sub GENOCIDEANDTHESECONDREICHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GENOCIDEANDTHESECONDREICHToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "GENOCIDE AND THE SECOND REICH : : VIDEO"
        ' Two near-identical handlers for different items would each have to be edited separately
        ' if the player address format ever changed; every film handler in this file repeats the
        ' full address.
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=-899627923732856130&autoplay=true&fs=true"

    End Sub
    Private Sub WALKINGWITHLIONSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WALKINGWITHLIONSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "WALKING WITH LIONS : : VIDEO"
        ' Last film handler before the items that open separate forms instead of playing inside
        ' the main window.
        Flash1.Movie = "http://video.google.com/googleplayer.swf?docid=7592341395951782790&autoplay=true&fs=true"

    End Sub

    Private Sub ANCIENTORIGINSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ANCIENTORIGINSToolStripMenuItem.Click

        ' This item opens Dialog5 instead of playing in Flash1. It does not stop wmp or change
        ' Label2, so whatever is playing keeps going. Show is modeless, so the main form stays
        ' usable while the dialog is open.
        Dialog5.Show()

    End Sub


    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click

        ' Anchored below Button17 the same way FILM anchors its own menu: left edges aligned and
        ' the menu's top at the button's bottom.
        ContextMenuGAMES.Show(Button17, 0, Button17.Height)
    End Sub

    Private Sub HEDGEHOGLAUNCH2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HEDGEHOGLAUNCH2ToolStripMenuItem.Click

        ' Each game item shows its own dialog with a modeless Show. None of them stops wmp or
        ' Flash1, so media in the main form keeps playing behind the game window.
        Dialog6.Show()

    End Sub

    Private Sub INDESTRUC2TANKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles INDESTRUC2TANKToolStripMenuItem.Click

        Dialog7.Show()

    End Sub

    Private Sub INDESTRUCTOTANKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles INDESTRUCTOTANKToolStripMenuItem.Click

        ' Each game item maps to a fixed dialog by number; these numbers follow neither the menu
        ' order nor the alphabet, so check the Handles clause before changing which dialog an item
        ' opens.
        Dialog8.Show()

    End Sub

    Private Sub IWASHUNGRYBUTTHEREWERECANNONSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IWASHUNGRYBUTTHEREWERECANNONSToolStripMenuItem.Click

        Dialog9.Show()

    End Sub

    Private Sub ORBULARToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ORBULARToolStripMenuItem.Click

        Dialog10.Show()

    End Sub

    Private Sub SPROINGRELOADEDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SPROINGRELOADEDToolStripMenuItem.Click

        Dialog11.Show()

    End Sub

    Private Sub ADVENTUREHOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ADVENTUREHOToolStripMenuItem.Click

        Dialog13.Show()

    End Sub

    Private Sub SCRATCHTHEBOUNTYHUNTERToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SCRATCHTHEBOUNTYHUNTERToolStripMenuItem.Click

        Dialog14.Show()

    End Sub

    Private Sub SINJIDSHADOWOFTHEWARRIORToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SINJIDSHADOWOFTHEWARRIORToolStripMenuItem.Click

        ' Both items whose names start with the same word still open different dialogs, 15 and 16.
        Dialog15.Show()

    End Sub

    Private Sub SINJIDSBATTLEARENAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SINJIDSBATTLEARENAToolStripMenuItem.Click

        Dialog16.Show()

    End Sub

    Private Sub BALLBALANCEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BALLBALANCEToolStripMenuItem.Click

        Dialog17.Show()

    End Sub

    Private Sub BIFFANDBAFFROLLINGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BIFFANDBAFFROLLINGToolStripMenuItem.Click

        Dialog18.Show()

    End Sub

    Private Sub CANNONCOINAGEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CANNONCOINAGEToolStripMenuItem.Click

        Dialog19.Show()

    End Sub

    Private Sub FLINGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FLINGToolStripMenuItem.Click

        Dialog20.Show()

    End Sub

    Private Sub HELIOADVENTURESToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HELIOADVENTURESToolStripMenuItem.Click


        ' Same one-line pattern as the other game items: the menu item is tied to its dialog only
        ' through this Show call.
        Dialog21.Show()

    End Sub

    Private Sub KINETIKZToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KINETIKZToolStripMenuItem.Click

        Dialog22.Show()

    End Sub

    Private Sub KYOBIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KYOBIToolStripMenuItem.Click


        Dialog23.Show()

    End Sub

    Private Sub MAGICORBSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MAGICORBSToolStripMenuItem.Click

        Dialog24.Show()

    End Sub

    Private Sub CYBERHORDEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CYBERHORDEToolStripMenuItem.Click


        Dialog25.Show()

    End Sub

    Private Sub MARKSMENToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MARKSMENToolStripMenuItem.Click


        ' Games do not reach Flash1, Label2 or the form width, so opening one never changes the
        ' side panel or the current title.
        Dialog26.Show()

    End Sub

    Private Sub REDFLUXIONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles REDFLUXIONToolStripMenuItem.Click


        Dialog27.Show()

    End Sub

    Private Sub SNOWMAGEDDONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SNOWMAGEDDONToolStripMenuItem.Click

        Dialog28.Show()

    End Sub

    Private Sub TENTADRILLToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TENTADRILLToolStripMenuItem.Click


        Dialog29.Show()

    End Sub

    Private Sub WINDHAWKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WINDHAWKToolStripMenuItem.Click

        ' Last pair of game items; like the others they only show their dialog.
        Dialog30.Show()

    End Sub

    Private Sub MICROBOATSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MICROBOATSToolStripMenuItem.Click

        Dialog31.Show()

    End Sub

    Private Sub EXITToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles EXITToolStripMenuItem2.Click

        ' Close raises the form's FormClosing and FormClosed events, and a FormClosing handler can
        ' still cancel the close, so this is not an unconditional exit.
        Me.Close()

    End Sub

    Private Sub OPENFILEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OPENFILEToolStripMenuItem.Click

        ' The dialog opens at the C drive root. RestoreDirectory True makes it put the process's
        ' current directory back after it closes, so choosing a file in another folder does not
        ' change how relative paths resolve elsewhere in the program.
        OpenFileDialog1.InitialDirectory = "c:\"
        ' A filter string is "description|patterns" with the patterns separated by semicolons.
        ' There is only one description here, so the dialog offers just this one combined list and
        ' shows no other file types.
        OpenFileDialog1.Filter = "Media Files|*.asf;*.asx;*.avi;*.wav;*.wax;*.wma;*.wm;*.avi;*m3u;*mp2v;*.mpg;*.mpeg;*.m1v;*.mp2;*.mp3;*.m3u;*.mpa;*.mpe;*mpv2;*.vob;*.mid;*midi;*.rmi;*.aif;*.aifc;*.aiff;*.au;*.snd;*.ivf;*.mov;*.qt;*.swf;*.flv"
        OpenFileDialog1.RestoreDirectory = True
        ' If the user cancels, the steps below are skipped and the current stream and file stay as
        ' they are.
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub

        ' Flash1's movie is replaced with a one-character string holding a double quote, so the
        ' online video loaded by a film item is no longer the loaded movie and stops playing
        ' before wmp is brought forward.
        Flash1.Movie = Chr(34)
        ' Each BringToFront puts its control at the top of the z-order, so the last one raised
        ' ends up on top. wmp goes first, then the buttons, Label2 and TextBox1 are raised after
        ' it so they stay visible wherever they overlap the player.
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()

        ' Setting URL makes wmp open the chosen file; with the control's default auto-start
        ' setting, playback begins without a separate play call.
        wmp.URL = OpenFileDialog1.FileName
        ' The film title in Label2 is replaced by the player's own name now that a local file is
        ' showing.
        Label2.Text = "EVVANO PLAYER V1.5"
        ' TextBox1 shows the full path of the file that is playing.
        TextBox1.Text = OpenFileDialog1.FileName

    End Sub

    Private Sub CHATToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CHATToolStripMenuItem.Click

        ' The form uses two widths: 650 with the side panel closed and 900 with it open. Any width
        ' below 900 counts as closed.
        If Me.Width < 900 Then
            ' Widening to 900 opens the side panel. In every handler here Button3's caption is set
            ' to "<" whenever the form is widened this way.
            Me.Width = 900
            Button3.Text = "<"
            ' Raising WebBrowser1 puts it above the other side-panel controls such as FAVORITES
            ' and RichTextBox2, which the favorites and help items raise in the same way.
            WebBrowser1.BringToFront()

            ' ComboBox1 is reset to its prompt text each time a side-panel view is shown.
            ComboBox1.Text = "SELECT COUNTRY"
        ElseIf Me.Width = 900 Then
            ' Already open at exactly 900: only the panel is switched. A width above 900, for
            ' example 1000, matches neither branch, so nothing happens at all.
            WebBrowser1.BringToFront()
            ComboBox1.Text = "SELECT COUNTRY"
        End If

    End Sub

    Private Sub TVPROGRAMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TVPROGRAMToolStripMenuItem.Click

        ' Form2 is shown modelessly, so the main form and its players keep running while it is
        ' open.
        Form2.Show()

    End Sub

    Private Sub FAVORITESToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FAVORITESToolStripMenuItem1.Click

        If Me.Width < 900 Then
            Me.Width = 900
            Button3.Text = "<"
            ' Same two-branch pattern as the chat item. FAVORITES is raised first and Button9 and
            ' Button11 to Button15 after it, so those buttons end up above the FAVORITES control
            ' rather than hidden beneath it.
            FAVORITES.BringToFront()
            Button9.BringToFront()
            Button11.BringToFront()
            Button12.BringToFront()
            Button13.BringToFront()
            Button14.BringToFront()
            Button15.BringToFront()

            ComboBox1.Text = "SELECT COUNTRY"
        ElseIf Me.Width = 900 Then
            ' With the form already at 900 the same controls are raised in the same order, without
            ' touching the width or Button3; above 900 neither branch runs.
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

    Private Sub EVVANOHELPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EVVANOHELPToolStripMenuItem.Click

        ' These are two separate Ifs, not ElseIf. Starting below 900, the first block widens the
        ' form to 900, so the second block runs too and repeats the same two steps. The end result
        ' is the same as with a single branch.
        If Me.Width < 900 Then
            Me.Width = 900
            ' RichTextBox2 is raised over whichever side-panel view was on top before.
            RichTextBox2.BringToFront()
            Button3.Text = "<"
            ComboBox1.Text = "SELECT COUNTRY"
        End If
        ' When the form is wider than 900, neither block runs and the help text is not brought
        ' forward.
        If Me.Width = 900 Then
            RichTextBox2.BringToFront()
            ComboBox1.Text = "SELECT COUNTRY"
        End If

    End Sub

    Private Sub VISITWEBSITEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VISITWEBSITEToolStripMenuItem.Click

        ' Process.Start hands the address to the shell, which opens it in the default browser;
        ' this depends on UseShellExecute being true, which is the default on .NET Framework.
        Process.Start("http://www.mediaportal.example")

    End Sub

    Private Sub ABOUTToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ABOUTToolStripMenuItem2.Click

        ' AboutBox1 is shown modelessly like the other secondary forms.
        AboutBox1.Show()

    End Sub

    Private Sub DEFAULTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DEFAULTToolStripMenuItem.Click

        ' Default theme: the menu buttons, Button3, Label2 and Button1 get a blue face, with
        ' SlateGray while pressed and DeepSkyBlue on hover. FlatAppearance colors only show on
        ' buttons with a flat style.
        BIH.BackColor = Color.DodgerBlue
        BIH.FlatAppearance.MouseDownBackColor = Color.SlateGray
        BIH.FlatAppearance.MouseOverBackColor = Color.DeepSkyBlue
        HRV.BackColor = Color.DodgerBlue
        HRV.FlatAppearance.MouseDownBackColor = Color.SlateGray
        HRV.FlatAppearance.MouseOverBackColor = Color.DeepSkyBlue
        MKD.BackColor = Color.DodgerBlue
        MKD.FlatAppearance.MouseDownBackColor = Color.SlateGray
        MKD.FlatAppearance.MouseOverBackColor = Color.DeepSkyBlue
        MNE.BackColor = Color.DodgerBlue
        MNE.FlatAppearance.MouseDownBackColor = Color.SlateGray
        MNE.FlatAppearance.MouseOverBackColor = Color.DeepSkyBlue
        SRB.BackColor = Color.DodgerBlue
        SRB.FlatAppearance.MouseDownBackColor = Color.SlateGray
        SRB.FlatAppearance.MouseOverBackColor = Color.DeepSkyBlue
        SVN.BackColor = Color.DodgerBlue
        SVN.FlatAppearance.MouseDownBackColor = Color.SlateGray
        SVN.FlatAppearance.MouseOverBackColor = Color.DeepSkyBlue
        EXTRA.BackColor = Color.DodgerBlue
        EXTRA.FlatAppearance.MouseDownBackColor = Color.SlateGray
        EXTRA.FlatAppearance.MouseOverBackColor = Color.DeepSkyBlue
        FILM.BackColor = Color.DodgerBlue
        FILM.FlatAppearance.MouseDownBackColor = Color.SlateGray
        FILM.FlatAppearance.MouseOverBackColor = Color.DeepSkyBlue
        Button17.BackColor = Color.DodgerBlue
        Button17.FlatAppearance.MouseDownBackColor = Color.SlateGray
        Button17.FlatAppearance.MouseOverBackColor = Color.DeepSkyBlue
        Button3.BackColor = Color.DodgerBlue
        Button3.FlatAppearance.MouseDownBackColor = Color.SlateGray
        Button3.FlatAppearance.MouseOverBackColor = Color.DeepSkyBlue
        ' Label2 gets only a BackColor because a label has no pressed or hover appearance.
        Label2.BackColor = Color.DodgerBlue

        ' RichTextBox2 and FAVORITES stay DarkOrange even in the default theme, so the side panel
        ' looks the same in both themes shown here.
        RichTextBox2.BackColor = Color.DarkOrange
        FAVORITES.BackColor = Color.DarkOrange

        ' Button1 joins the blue group, while Button2 and Button8 to Button10 keep the orange
        ' colors (DarkOrange face, OrangeRed pressed, Orange hover) in this theme as well.
        Button1.BackColor = Color.DodgerBlue
        Button1.FlatAppearance.MouseDownBackColor = Color.SlateGray
        Button1.FlatAppearance.MouseOverBackColor = Color.DeepSkyBlue
        Button2.BackColor = Color.DarkOrange
        Button2.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        Button2.FlatAppearance.MouseOverBackColor = Color.Orange
        Button8.BackColor = Color.DarkOrange
        Button8.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        Button8.FlatAppearance.MouseOverBackColor = Color.Orange
        Button9.BackColor = Color.DarkOrange
        Button9.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        Button9.FlatAppearance.MouseOverBackColor = Color.Orange
        Button10.BackColor = Color.DarkOrange
        Button10.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        Button10.FlatAppearance.MouseOverBackColor = Color.Orange


        ' The eight theme items act as one exclusive group: each theme handler sets all eight
        ' Checked values itself, so exactly one stays checked. A new theme needs a line in every
        ' theme handler, or two items could end up checked at once.
        DEFAULTToolStripMenuItem.Checked = True
        DARKORANGEToolStripMenuItem1.Checked = False
        DIMGRAYToolStripMenuItem.Checked = False
        FORESTGREENToolStripMenuItem1.Checked = False
        TEALToolStripMenuItem.Checked = False
        SIENNAToolStripMenuItem.Checked = False
        DARKVIOLETToolStripMenuItem.Checked = False
        DEEPPINKToolStripMenuItem.Checked = False


    End Sub

    Private Sub DARKORANGEToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DARKORANGEToolStripMenuItem1.Click

        ' Dark orange theme: every control recolored by the default theme gets DarkOrange,
        ' OrangeRed when pressed and Orange on hover. Compared with the default, only the blue
        ' group actually changes.
        BIH.BackColor = Color.DarkOrange
        BIH.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        BIH.FlatAppearance.MouseOverBackColor = Color.Orange
        HRV.BackColor = Color.DarkOrange
        HRV.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        HRV.FlatAppearance.MouseOverBackColor = Color.Orange
        MKD.BackColor = Color.DarkOrange
        MKD.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        MKD.FlatAppearance.MouseOverBackColor = Color.Orange
        MNE.BackColor = Color.DarkOrange
        MNE.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        MNE.FlatAppearance.MouseOverBackColor = Color.Orange
        SRB.BackColor = Color.DarkOrange
        SRB.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        SRB.FlatAppearance.MouseOverBackColor = Color.Orange
        SVN.BackColor = Color.DarkOrange
        SVN.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        SVN.FlatAppearance.MouseOverBackColor = Color.Orange
        EXTRA.BackColor = Color.DarkOrange
        EXTRA.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        EXTRA.FlatAppearance.MouseOverBackColor = Color.Orange
        FILM.BackColor = Color.DarkOrange
        FILM.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        FILM.FlatAppearance.MouseOverBackColor = Color.Orange
        Button17.BackColor = Color.DarkOrange
        Button17.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        Button17.FlatAppearance.MouseOverBackColor = Color.Orange
        Button3.BackColor = Color.DarkOrange
        Button3.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        Button3.FlatAppearance.MouseOverBackColor = Color.Orange
        Label2.BackColor = Color.DarkOrange

        ' These two already have this color in the default theme; they are set anyway so choosing
        ' this theme gives them a known color whatever theme was active before.
        RichTextBox2.BackColor = Color.DarkOrange
        FAVORITES.BackColor = Color.DarkOrange

        ' Button1 switches from blue to orange here. Button2 and Button8 to Button10 get the same
        ' colors as in the default theme.
        Button1.BackColor = Color.DarkOrange
        Button1.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        Button1.FlatAppearance.MouseOverBackColor = Color.Orange
        Button2.BackColor = Color.DarkOrange
        Button2.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        Button2.FlatAppearance.MouseOverBackColor = Color.Orange
        Button8.BackColor = Color.DarkOrange
        Button8.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        Button8.FlatAppearance.MouseOverBackColor = Color.Orange
        Button9.BackColor = Color.DarkOrange
        Button9.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        Button9.FlatAppearance.MouseOverBackColor = Color.Orange
        Button10.BackColor = Color.DarkOrange
        Button10.FlatAppearance.MouseDownBackColor = Color.OrangeRed
        Button10.FlatAppearance.MouseOverBackColor = Color.Orange

        ' Same exclusive pattern as in the default handler, with only this theme's own item
        ' checked.
        DEFAULTToolStripMenuItem.Checked = False
        DARKORANGEToolStripMenuItem1.Checked = True
        DIMGRAYToolStripMenuItem.Checked = False
        FORESTGREENToolStripMenuItem1.Checked = False
        TEALToolStripMenuItem.Checked = False
        SIENNAToolStripMenuItem.Checked = False
        DARKVIOLETToolStripMenuItem.Checked = False
        DEEPPINKToolStripMenuItem.Checked = False


    End Sub

End Class
