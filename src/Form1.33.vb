Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plays the US channel that is selected in ListBoxUSA when the list is double-clicked. Each
    ''' channel has its own block that compares the selected item's text with one fixed label. On a
    ''' match the block gives the Flash control a new Movie value, raises the player and its overlay
    ''' controls, loads that channel's .asx playlist and sets the caption. The blocks are separate
    ''' If statements, not an ElseIf chain, so every comparison runs on each double-click, even
    ''' after a match. The labels are all distinct, so at most one block fires. If a label were ever
    ''' listed twice, both blocks would run and the lower one would win, because its URL and caption
    ''' are assigned last. If the selected item matches no label, the player, the Flash control and
    ''' the caption stay as they were, and no message is shown. The handler reads the list's current
    ''' selection, not the item under the pointer.
    ''' </summary>
    Private Sub ListBoxUSA_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListBoxUSA.DoubleClick
        ' The colon right after Then makes this a block If, so every statement up to End If runs
        ' only on a match. SelectedItem is typed Object, so comparing it with a string literal is
        ' late-bound and compiles only with Option Strict Off. When nothing is selected,
        ' SelectedItem is Nothing, which compares as an empty string, so no block matches and
        ' nothing changes. Whether letter case matters depends on the Option Compare setting in
        ' effect. The "(NY)" code in this label appears as "NewYork" in the file name and is left
        ' out of the caption.
        If ListBoxUSA.SelectedItem = "770 LIVE (NY)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/770LiveNewYorkUSA.asx?attredirects=0&d=1" : Label2.Text = "770 LIVE : : USA"
        End If
        ' The caption is the list label with its bracketed state code removed, followed by " : :
        ' USA". For example, "ACCESS SACRAMENTO 17 (CA)" becomes "ACCESS SACRAMENTO 17 : : USA".
        ' The playlist file name is typed separately for each entry and is not built from the
        ' label, so editing a label never changes which stream plays. ACCESS SACRAMENTO 17 and 18
        ' differ only in their channel number, in the label, the file name and the caption alike.
        If ListBoxUSA.SelectedItem = "ACCESS SACRAMENTO 17 (CA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/AccessSacramento17CaliforniaUSA.asx?attredirects=0&d=1" : Label2.Text = "ACCESS SACRAMENTO 17 : : USA"
        End If
        ' Differs from the block above only in the number 18. A one-character slip in the label
        ' would make this block stop matching its list entry without any error.
        If ListBoxUSA.SelectedItem = "ACCESS SACRAMENTO 18 (CA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/AccessSacramento18CaliforniaUSA.asx?attredirects=0&d=1" : Label2.Text = "ACCESS SACRAMENTO 18 : : USA"
        End If
        ' Each BringToFront call moves its control to the top of its parent's z-order, so among
        ' controls that share a parent the last call wins. After a match, the stack from top to
        ' bottom is Button6, TextBox1, Label2, Button16, Button4, wmp, which leaves the player
        ' under the five overlay controls. Raising wmp first puts it above any sibling not raised
        ' here, and the later calls keep the overlays visible over it. This label has no state
        ' code, so its caption is the label plus " : : USA".
        If ListBoxUSA.SelectedItem = "AL KARMA TV" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/AlKarmaTVUSA.asx?attredirects=0&d=1" : Label2.Text = "AL KARMA TV : : USA"
        End If
        ' Flash1.Movie receives Chr(34), a one-character string holding a double quote. Every
        ' block assigns this same value, so the Flash control ends in the same state whichever
        ' channel matched. The assignment comes before the player is raised, so if it throws, the
        ' player, its URL and the caption all stay as they were.
        If ListBoxUSA.SelectedItem = "ALMAVISION" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/AlmavisionUSA.asx?attredirects=0&d=1" : Label2.Text = "ALMAVISION : : USA"
        End If
        ' The statements on a line run from left to right. If setting wmp.URL throws, the caption
        ' keeps its previous text, and the exception leaves the handler, so none of the later
        ' blocks are tested. Double-clicking the same entry again repeats every assignment with
        ' the same URL.
        If ListBoxUSA.SelectedItem = "AMERICAS STORE" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/AmericasStoreUSA.asx?attredirects=0&d=1" : Label2.Text = "AMERICAS STORE : : USA"
        End If
        ' "ATTV (FL)" and "AT TV" on the next block are different entries with different
        ' playlists. The only difference between the labels is the space and the state code, and
        ' the exact text comparison is all that tells them apart. Their captions also differ:
        ' "ATTV : : USA" here and "AT TV : : USA" there.
        If ListBoxUSA.SelectedItem = "ATTV (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/ATTVFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "ATTV : : USA"
        End If
        ' Matches only the spaced form "AT TV" with no state code. Selecting "ATTV (FL)" runs the
        ' block above, not this one.
        If ListBoxUSA.SelectedItem = "AT TV" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/ATTVUSA.asx?attredirects=0&d=1" : Label2.Text = "AT TV : : USA"
        End If
        ' The state code "(VA)" is spelled out as "Virginia" in the file name, while the caption
        ' keeps only the text before the bracket.
        If ListBoxUSA.SelectedItem = "AVN (VA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/AVNVirginiaUSA.asx?attredirects=0&d=1" : Label2.Text = "AVN : : USA"
        End If
        ' BCAT TV CHANNEL 1, 2 and 3 share one pattern and differ only in the digit, which appears
        ' in the label, the file name and the caption.
        If ListBoxUSA.SelectedItem = "BCAT TV CHANNEL 1 (NY)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/BCATTVChannel1NewYorkUSA.asx?attredirects=0&d=1" : Label2.Text = "BCAT TV CHANNEL 1 : : USA"
        End If
        ' This is the middle entry of the numbered group. Its digit must agree in the label, the
        ' file name and the caption. Editing only the label stops it matching its list entry, and
        ' editing only the file name makes it play another number's playlist.
        If ListBoxUSA.SelectedItem = "BCAT TV CHANNEL 2 (NY)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/BCATTVChannel2NewYorkUSA.asx?attredirects=0&d=1" : Label2.Text = "BCAT TV CHANNEL 2 : : USA"
        End If
        ' This is the last of the group of three. As with its siblings, "(NY)" becomes "NewYork"
        ' right after the channel digit in the file name.
        If ListBoxUSA.SelectedItem = "BCAT TV CHANNEL 3 (NY)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/BCATTVChannel3NewYorkUSA.asx?attredirects=0&d=1" : Label2.Text = "BCAT TV CHANNEL 3 : : USA"
        End If
        ' BRONXNET CHANNEL 68, 69 and 70 form a numbered group like the BCAT entries above. Each
        ' number maps to its own playlist file.
        If ListBoxUSA.SelectedItem = "BRONXNET CHANNEL 68 (NY)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/BronxnetChannel68NewYorkUSA.asx?attredirects=0&d=1" : Label2.Text = "BRONXNET CHANNEL 68 : : USA"
        End If
        ' In the file name, the number 69 sits between "Channel" and the state name, the same as
        ' for the 68 and 70 entries on either side.
        If ListBoxUSA.SelectedItem = "BRONXNET CHANNEL 69 (NY)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/BronxnetChannel69NewYorkUSA.asx?attredirects=0&d=1" : Label2.Text = "BRONXNET CHANNEL 69 : : USA"
        End If
        ' This is the last of the three numbered entries. Like its siblings, its caption keeps the
        ' channel number and drops "(NY)".
        If ListBoxUSA.SelectedItem = "BRONXNET CHANNEL 70 (NY)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/BronxnetChannel70NewYorkUSA.asx?attredirects=0&d=1" : Label2.Text = "BRONXNET CHANNEL 70 : : USA"
        End If
        ' The file name joins the label's words and number with no spaces and turns "(FL)" into
        ' "Florida". So a label with a space before 98 maps to a file name that has none.
        If ListBoxUSA.SelectedItem = "BTV 98 (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/BTV98FloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "BTV 98 : : USA"
        End If
        ' This shows the caption rule: "CABLE CHANNEL 78 (FL)" gives "CABLE CHANNEL 78 : : USA",
        ' which keeps the number and drops the bracketed code.
        If ListBoxUSA.SelectedItem = "CABLE CHANNEL 78 (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CableChannel78FloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "CABLE CHANNEL 78 : : USA"
        End If
        ' CAL POLY POMONA 1 and 2 carry no state code, so the caption is the label unchanged plus
        ' " : : USA".
        If ListBoxUSA.SelectedItem = "CAL POLY POMONA 1" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CalPolyPomona1USA.asx?attredirects=0&d=1" : Label2.Text = "CAL POLY POMONA 1 : : USA"
        End If
        ' This is the second of the two entries without a state code. Only the trailing digit sets
        ' it apart from the block above, in the label, the file name and the caption.
        If ListBoxUSA.SelectedItem = "CAL POLY POMONA 2" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CalPolyPomona2USA.asx?attredirects=0&d=1" : Label2.Text = "CAL POLY POMONA 2 : : USA"
        End If
        ' "(FL)" again becomes "Florida" in the file name, placed just before the "USA" that each
        ' file name in this handler ends with.
        If ListBoxUSA.SelectedItem = "CAPE TV (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CapeTVFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "CAPE TV : : USA"
        End If
        ' "CARTOONS" must match the whole label, so it never fires for "OLD CARTOONS", which has
        ' its own block further down.
        If ListBoxUSA.SelectedItem = "CARTOONS" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CartoonsUSA.asx?attredirects=0&d=1" : Label2.Text = "CARTOONS : : USA"
        End If
        ' The two-letter code "(ND)" names a two-word state. It appears in the file name as
        ' "NorthDakota", one word with both parts capitalised.
        If ListBoxUSA.SelectedItem = "CATV 12 (ND)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CATV12NorthDakotaUSA.asx?attredirects=0&d=1" : Label2.Text = "CATV 12 : : USA"
        End If
        ' CBN ESPANOL and CBN LIVE share a prefix but are separate labels, each with its own
        ' playlist.
        If ListBoxUSA.SelectedItem = "CBN ESPANOL" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CBNEspanolUSA.asx?attredirects=0&d=1" : Label2.Text = "CBN ESPANOL : : USA"
        End If
        ' The file name writes the second word in mixed case, while the label and the caption are
        ' all upper case. The URL is handed to the player exactly as typed.
        If ListBoxUSA.SelectedItem = "CBN LIVE" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CBNLiveUSA.asx?attredirects=0&d=1" : Label2.Text = "CBN LIVE : : USA"
        End If
        ' The number 20 stays in the caption. In the file name it follows the letters directly,
        ' with no space.
        If ListBoxUSA.SelectedItem = "CCTV 20 (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CCTV20FloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "CCTV 20 : : USA"
        End If
        ' Apart from the bracketed code, the caption keeps every word of the label, including
        ' "TV". The file name joins those words and adds "Florida" and "USA".
        If ListBoxUSA.SelectedItem = "CFM TV (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CFMTVFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "CFM TV : : USA"
        End If
        ' "CHANNEL 12 (MN)" becomes "CHANNEL 12 : : USA", and "(MN)" appears as "Minnesota" in the
        ' file name. The Naples entry further down also contains "CHANNEL 12", and only the
        ' whole-label comparison keeps the two apart.
        If ListBoxUSA.SelectedItem = "CHANNEL 12 (MN)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/Channel12MinnesotaUSA.asx?attredirects=0&d=1" : Label2.Text = "CHANNEL 12 : : USA"
        End If
        ' This entry and the next differ only in the channel number and share the "(FL)" code.
        ' Each has its own playlist file.
        If ListBoxUSA.SelectedItem = "CHANNEL 77 (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/Channel77FloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "CHANNEL 77 : : USA"
        End If
        ' The number 99 is the only thing that sets this block apart from the one above, in the
        ' label, the file name and the caption.
        If ListBoxUSA.SelectedItem = "CHANNEL 99 (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/Channel99FloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "CHANNEL 99 : : USA"
        End If
        ' With no state code, the caption is the label plus " : : USA", and the file name has no
        ' state name before "USA".
        If ListBoxUSA.SelectedItem = "CHURCH CHANNEL" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/ChurchChannelUSA.asx?attredirects=0&d=1" : Label2.Text = "CHURCH CHANNEL : : USA"
        End If
        ' "(GA)" is written "Georgia" in the file name. The number 26 also appears in a California
        ' entry further down, and the full label is what keeps the two apart.
        If ListBoxUSA.SelectedItem = "CITY CHANNEL 26 (GA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CityChannel26GeorgiaUSA.asx?attredirects=0&d=1" : Label2.Text = "CITY CHANNEL 26 : : USA"
        End If
        ' The file name writes the small word "of" in lower case, as "CityofCharlotte", while the
        ' label and the caption use "OF". "(NC)" becomes "NorthCarolina".
        If ListBoxUSA.SelectedItem = "CITY OF CHARLOTTE (NC)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CityofCharlotteNorthCarolinaUSA.asx?attredirects=0&d=1" : Label2.Text = "CITY OF CHARLOTTE : : USA"
        End If
        ' The file name uses the same lower-case "of". The caption reads "CITY OF MARCO ISLAND : :
        ' USA".
        If ListBoxUSA.SelectedItem = "CITY OF MARCO ISLAND (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CityofMarcoIslandFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "CITY OF MARCO ISLAND : : USA"
        End If
        ' This is the third "CITY OF" entry. The three are told apart only by the place name that
        ' follows, and "(CA)" appears as "California" in the file name.
        If ListBoxUSA.SelectedItem = "CITY OF SAN DIEGO (CA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CityofSanDiegoCaliforniaUSA.asx?attredirects=0&d=1" : Label2.Text = "CITY OF SAN DIEGO : : USA"
        End If
        ' In the file name "TV" keeps its capitals between "City" and "25", while "City" is
        ' title-cased. The caption keeps "CITY TV 25".
        If ListBoxUSA.SelectedItem = "CITY TV 25 (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CityTV25FloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "CITY TV 25 : : USA"
        End If
        ' There is no state code, so the caption is "COMEDY CLASSICS : : USA" and the file name
        ' ends in "ClassicsUSA".
        If ListBoxUSA.SelectedItem = "COMEDY CLASSICS" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/ComedyClassicsUSA.asx?attredirects=0&d=1" : Label2.Text = "COMEDY CLASSICS : : USA"
        End If
        ' The three label words are joined in title case in the file name, followed by "Florida".
        ' The caption is "CORAL GABLES TELEVISION : : USA".
        If ListBoxUSA.SelectedItem = "CORAL GABLES TELEVISION (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CoralGablesTelevisionFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "CORAL GABLES TELEVISION : : USA"
        End If
        ' "(TX)" becomes "Texas" in the file name. Channel 19 also appears in a Florida government
        ' entry further down, with a different label and playlist.
        If ListBoxUSA.SelectedItem = "CSTV CHANNEL 19 (TX)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CSTVChannel19TexasUSA.asx?attredirects=0&d=1" : Label2.Text = "CSTV CHANNEL 19 : : USA"
        End If
        ' "(CO)" is spelled "Colorado" in the file name. The caption drops it and keeps both words
        ' in front of the bracket.
        If ListBoxUSA.SelectedItem = "CSU TV (CO)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CSUTVColoradoUSA.asx?attredirects=0&d=1" : Label2.Text = "CSU TV : : USA"
        End If
        ' "CTNI" and "CT-N" on the next block differ only by a letter versus a hyphen, and each
        ' points to a different playlist. The file name here is written "CTNi", with a lower-case
        ' final letter, while the label and caption use upper case.
        If ListBoxUSA.SelectedItem = "CTNI" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CTNiUSA.asx?attredirects=0&d=1" : Label2.Text = "CTNI : : USA"
        End If
        ' The hyphen is part of the label, the file name and the caption. A list entry typed
        ' without it would match neither this block nor "CTNI".
        If ListBoxUSA.SelectedItem = "CT-N" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CT-NUSA.asx?attredirects=0&d=1" : Label2.Text = "CT-N : : USA"
        End If
        ' This label is close in spelling to its short neighbours, but it is the only one among
        ' them that carries "(FL)", which becomes "Florida" in the file name.
        If ListBoxUSA.SelectedItem = "CTTV (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CTTVFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "CTTV : : USA"
        End If
        ' This four-letter label has no state code, so its caption is the label plus the suffix,
        ' and its file name is the label followed directly by "USA".
        If ListBoxUSA.SelectedItem = "CTVN" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CTVNUSA.asx?attredirects=0&d=1" : Label2.Text = "CTVN : : USA"
        End If
        ' This is the shortest label form, three letters with no state code. The same rule gives a
        ' caption of the label plus " : : USA".
        If ListBoxUSA.SelectedItem = "CYC" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/CYCUSA.asx?attredirects=0&d=1" : Label2.Text = "CYC : : USA"
        End If
        ' There is no state code. The file name title-cases the single word, while the label and
        ' the caption are all upper case.
        If ListBoxUSA.SelectedItem = "DAYSTAR" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/DaystarUSA.asx?attredirects=0&d=1" : Label2.Text = "DAYSTAR : : USA"
        End If
        ' "(NY)" becomes "NewYork" in the file name. The caption keeps the trailing "TV" and drops
        ' only the bracket.
        If ListBoxUSA.SelectedItem = "DOMINICAN YORK TV (NY)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/DominicanYorkTVNewYorkUSA.asx?attredirects=0&d=1" : Label2.Text = "DOMINICAN YORK TV : : USA"
        End If
        ' There is no state code, so the whole label, spaces included, reappears in the caption.
        If ListBoxUSA.SelectedItem = "DR GENE SCOTT" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/DrGeneScottUSA.asx?attredirects=0&d=1" : Label2.Text = "DR GENE SCOTT : : USA"
        End If
        ' "(FL)" is spelled "Florida" in the file name, and the caption keeps the two words before
        ' the bracket.
        If ListBoxUSA.SelectedItem = "DUNEDIN TV (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/DunedinTVFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "DUNEDIN TV : : USA"
        End If
        ' "(GA)" becomes "Georgia" in the file name. The caption is just the three letters plus "
        ' : : USA".
        If ListBoxUSA.SelectedItem = "ETC (GA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/ETCGeorgiaUSA.asx?attredirects=0&d=1" : Label2.Text = "ETC : : USA"
        End If
        ' The file name for this entry starts with "EWTV22" rather than spelling out the label.
        ' This shows that a file name cannot be worked out from its label.
        If ListBoxUSA.SelectedItem = "EAST WAKE TV 22 (NC)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/EWTV22EastWakeNorthCarolinaUSA.asx?attredirects=0&d=1" : Label2.Text = "EAST WAKE TV 22 : : USA"
        End If
        ' "(VA)" becomes "Virginia" in the file name. "CHANNEL 16" also appears in a "(WA)" entry
        ' further down, and only the full label separates the two.
        If ListBoxUSA.SelectedItem = "FAIRFAX CHANNEL 16 (VA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/FairfaxChannel16VirginiaUSA.asx?attredirects=0&d=1" : Label2.Text = "FAIRFAX CHANNEL 16 : : USA"
        End If
        ' "(PA)" is spelled "Pennsylvania" in the file name, and the caption keeps all three words
        ' before the bracket.
        If ListBoxUSA.SelectedItem = "FAMILY LIFE TV (PA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/FamilyLifeTVPennsylvaniaUSA.asx?attredirects=0&d=1" : Label2.Text = "FAMILY LIFE TV : : USA"
        End If
        ' "(GA)" becomes "Georgia" in the file name. The caption is "FUN CHANNEL AMERICA : : USA".
        If ListBoxUSA.SelectedItem = "FUN CHANNEL AMERICA (GA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/FunChannelAmericaGeorgiaUSA.asx?attredirects=0&d=1" : Label2.Text = "FUN CHANNEL AMERICA : : USA"
        End If
        ' "(TN)" is written "Tennessee" in the file name, and the caption drops the code.
        If ListBoxUSA.SelectedItem = "GBN TV (TN)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/GBNTVTennesseeUSA.asx?attredirects=0&d=1" : Label2.Text = "GBN TV : : USA"
        End If
        ' "(OK)" becomes "Oklahoma" in the file name. The code is part of the label being matched,
        ' so a list entry with the three letters alone would match nothing.
        If ListBoxUSA.SelectedItem = "GEB (OK)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/GEBOklahomaUSA.asx?attredirects=0&d=1" : Label2.Text = "GEB : : USA"
        End If
        ' "(VA)" becomes "Virginia" in the file name. The label has no inner space, so the caption
        ' is one word plus the suffix.
        If ListBoxUSA.SelectedItem = "GMUTV (VA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/GMUTVVirginiaUSA.asx?attredirects=0&d=1" : Label2.Text = "GMUTV : : USA"
        End If
        ' The caption is "GOVERNMENT CHANNEL 19 : : USA", and "(FL)" becomes "Florida" in the file
        ' name.
        If ListBoxUSA.SelectedItem = "GOVERNMENT CHANNEL 19 (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/GovernmentChannel19FloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "GOVERNMENT CHANNEL 19 : : USA"
        End If
        ' "(CO)" is spelled "Colorado" in the file name, and the caption keeps both words before
        ' the bracket.
        If ListBoxUSA.SelectedItem = "GRASSROOTS TV (CO)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/GrassrootsTVColoradoUSA.asx?attredirects=0&d=1" : Label2.Text = "GRASSROOTS TV : : USA"
        End If
        ' "(MD)" becomes "Maryland" in the file name, and the caption drops the code.
        If ListBoxUSA.SelectedItem = "GREATER GRACE (MD)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/GreaterGraceMarylandUSA.asx?attredirects=0&d=1" : Label2.Text = "GREATER GRACE : : USA"
        End If
        ' In this block, Button16 is raised before Button4, the reverse of every other block.
        ' Button4 therefore ends above Button16 for this channel only. That matters only where
        ' those two buttons overlap.
        If ListBoxUSA.SelectedItem = "GTV3 (KY)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button16.BringToFront() : Button4.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/GTV3KentuckyUSA.asx?attredirects=0&d=1" : Label2.Text = "GTV3 : : USA"
        End If
        ' After the reversed block above, the usual order returns, so Button16 again ends above
        ' Button4. "(CA)" is spelled "California" in the file name.
        If ListBoxUSA.SelectedItem = "GVTV NEWS (CA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/GVTVNewsCaliforniaUSA.asx?attredirects=0&d=1" : Label2.Text = "GVTV NEWS : : USA"
        End If
        ' "(FL)" becomes "Florida" in the file name, and the caption is the four letters plus the
        ' suffix.
        If ListBoxUSA.SelectedItem = "HCGB (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/HCGBFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "HCGB : : USA"
        End If
        ' This label and the next begin with the same three letters. Because the test is equality,
        ' neither one can match the other's entry.
        If ListBoxUSA.SelectedItem = "HIS CHANNEL" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/HisChannelUSA.asx?attredirects=0&d=1" : Label2.Text = "HIS CHANNEL : : USA"
        End If
        ' There is no state code, so the caption is the label plus the suffix, and the file name
        ' title-cases both words.
        If ListBoxUSA.SelectedItem = "HISTORY MOVIES" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/HistoryMoviesUSA.asx?attredirects=0&d=1" : Label2.Text = "HISTORY MOVIES : : USA"
        End If
        ' With no state code, the caption and the file name follow from the label alone.
        If ListBoxUSA.SelectedItem = "HOPE TV" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/HopeTVUSA.asx?attredirects=0&d=1" : Label2.Text = "HOPE TV : : USA"
        End If
        ' "(TX)" becomes "Texas" in the file name, which writes "of" in lower case. The caption
        ' keeps "OF".
        If ListBoxUSA.SelectedItem = "HOUSE OF REFUGE (TX)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/HouseofRefugeTexasUSA.asx?attredirects=0&d=1" : Label2.Text = "HOUSE OF REFUGE : : USA"
        End If
        ' This is a three-letter label with no state code, so its caption is the label plus " : :
        ' USA".
        If ListBoxUSA.SelectedItem = "HSN" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/HSNUSA.asx?attredirects=0&d=1" : Label2.Text = "HSN : : USA"
        End If
        ' "(FL)" becomes "Florida" in the file name. The caption keeps every word before the
        ' bracket, including the county words.
        If ListBoxUSA.SelectedItem = "HTV HILLSBOROUGH COUNTY (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/HTVHillsboroughCountyFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "HTV HILLSBOROUGH COUNTY : : USA"
        End If
        ' ICTN 1 and ICTN 2 share the state code TX and differ only in the digit.
        If ListBoxUSA.SelectedItem = "ICTN 1 (TX)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/ICTN1TexasUSA.asx?attredirects=0&d=1" : Label2.Text = "ICTN 1 : : USA"
        End If
        ' This is the second of the pair. Its digit 2 appears in the label, the file name and the
        ' caption.
        If ListBoxUSA.SelectedItem = "ICTN 2 (TX)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/ICTN2TexasUSA.asx?attredirects=0&d=1" : Label2.Text = "ICTN 2 : : USA"
        End If
        ' This two-word label has no state code. The file name joins the words in title case.
        If ListBoxUSA.SelectedItem = "IGLESIA JEMIR" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/IglesiaJemirUSA.asx?attredirects=0&d=1" : Label2.Text = "IGLESIA JEMIR : : USA"
        End If
        ' This four-letter label has no state code, so its file name is the label followed by
        ' "USA".
        If ListBoxUSA.SelectedItem = "JCTV" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/JCTVUSA.asx?attredirects=0&d=1" : Label2.Text = "JCTV : : USA"
        End If
        ' "(TX)" becomes "Texas" in the file name. The caption is the four letters plus the
        ' suffix.
        If ListBoxUSA.SelectedItem = "KAMU (TX)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KAMUTexasUSA.asx?attredirects=0&d=1" : Label2.Text = "KAMU : : USA"
        End If
        ' "(OR)" is spelled "Oregon" in the file name, and the caption drops the code.
        If ListBoxUSA.SelectedItem = "KATU (OR)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KATUOregonUSA.asx?attredirects=0&d=1" : Label2.Text = "KATU : : USA"
        End If
        ' "(ID)" becomes "Idaho" in the file name, and the caption keeps only the four letters.
        If ListBoxUSA.SelectedItem = "KBCI (ID)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KBCIIdahoUSA.asx?attredirects=0&d=1" : Label2.Text = "KBCI : : USA"
        End If
        ' "(KS)" becomes "Kansas" in the file name. Another Kansas entry follows two blocks later.
        If ListBoxUSA.SelectedItem = "KCCG (KS)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KCCGKansasUSA.asx?attredirects=0&d=1" : Label2.Text = "KCCG : : USA"
        End If
        ' The caption keeps "CHANNEL 2" and drops only "(NV)". For example, "KCLV CHANNEL 2 (NV)"
        ' gives "KCLV CHANNEL 2 : : USA".
        If ListBoxUSA.SelectedItem = "KCLV CHANNEL 2 (NV)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KCLVChannel2NevadaUSA.asx?attredirects=0&d=1" : Label2.Text = "KCLV CHANNEL 2 : : USA"
        End If
        ' This is the second "(KS)" entry, also written "Kansas" in its file name. Only the call
        ' letters set it apart from the other one.
        If ListBoxUSA.SelectedItem = "KCTU (KS)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KCTUKansasUSA.asx?attredirects=0&d=1" : Label2.Text = "KCTU : : USA"
        End If
        ' "(TX)" becomes "Texas". The city word stays in the caption, and the file name reads
        ' letters, city, then state.
        If ListBoxUSA.SelectedItem = "KDFW DALLAS (TX)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KDFWDallasTexasUSA.asx?attredirects=0&d=1" : Label2.Text = "KDFW DALLAS : : USA"
        End If
        ' "(CA)" is spelled "California" in the file name, and the caption is the four letters
        ' plus the suffix.
        If ListBoxUSA.SelectedItem = "KGOV (CA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KGOVCaliforniaUSA.asx?attredirects=0&d=1" : Label2.Text = "KGOV : : USA"
        End If
        ' "(CA)" becomes "California" in the file name, the same pattern as the block above.
        If ListBoxUSA.SelectedItem = "KLRN (CA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KLRNCaliforniaUSA.asx?attredirects=0&d=1" : Label2.Text = "KLRN : : USA"
        End If
        ' The file name writes "and" in lower case, while the label and the caption use "AND". The
        ' URL is used as typed.
        If ListBoxUSA.SelectedItem = "KNIFE AND GUN SHOW" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KnifeandGunShowUSA.asx?attredirects=0&d=1" : Label2.Text = "KNIFE AND GUN SHOW : : USA"
        End If
        ' "(TX)" becomes "Texas" in the file name, and the caption drops the code.
        If ListBoxUSA.SelectedItem = "KOSA (TX)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KOSATexasUSA.asx?attredirects=0&d=1" : Label2.Text = "KOSA : : USA"
        End If
        ' There is no state code. The number 11 stays in the caption and follows the letters with
        ' no space in the file name.
        If ListBoxUSA.SelectedItem = "KPBN 11" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KPBN11USA.asx?attredirects=0&d=1" : Label2.Text = "KPBN 11 : : USA"
        End If
        ' "(TX)" is spelled "Texas" in the file name, and the caption keeps only the four letters.
        If ListBoxUSA.SelectedItem = "KPRC (TX)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KPRCTexasUSA.asx?attredirects=0&d=1" : Label2.Text = "KPRC : : USA"
        End If
        ' "(OR)" becomes "Oregon". The city word is kept in both the caption and the file name.
        If ListBoxUSA.SelectedItem = "KPTV PORTLAND (OR)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KPTVPortlandOregonUSA.asx?attredirects=0&d=1" : Label2.Text = "KPTV PORTLAND : : USA"
        End If
        ' "(TX)" becomes "Texas". The city word stays in the caption and comes before the state in
        ' the file name.
        If ListBoxUSA.SelectedItem = "KRIV HOUSTON (TX)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KRIVHoustonTexasUSA.asx?attredirects=0&d=1" : Label2.Text = "KRIV HOUSTON : : USA"
        End If
        ' "(CA)" becomes "California". The two-word city is joined as "LosAngeles" in the file
        ' name and kept as two words in the caption.
        If ListBoxUSA.SelectedItem = "KTTV LOS ANGELES (CA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KTTVLosAngelesCaliforniaUSA.asx?attredirects=0&d=1" : Label2.Text = "KTTV LOS ANGELES : : USA"
        End If
        ' "(NV)" is spelled "Nevada" in the file name. This is the second "(NV)" entry, after the
        ' "CHANNEL 2" one.
        If ListBoxUSA.SelectedItem = "KVVU (NV)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KVVUNevadaUSA.asx?attredirects=0&d=1" : Label2.Text = "KVVU : : USA"
        End If
        ' "(IA)" becomes "Iowa" in the file name, and the caption drops the code.
        If ListBoxUSA.SelectedItem = "KWQC (IA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KWQCIowaUSA.asx?attredirects=0&d=1" : Label2.Text = "KWQC : : USA"
        End If
        ' "(CA)" becomes "California" in the file name, and the caption is the four letters plus
        ' the suffix.
        If ListBoxUSA.SelectedItem = "KXTV (CA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/KXTVCaliforniaUSA.asx?attredirects=0&d=1" : Label2.Text = "KXTV : : USA"
        End If
        ' The leading "LA" is part of the name and stays in the caption as "LA 36 : : USA". Only
        ' "(CA)" is dropped, and it becomes "California" in the file name.
        If ListBoxUSA.SelectedItem = "LA 36 (CA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/LA36CaliforniaUSA.asx?attredirects=0&d=1" : Label2.Text = "LA 36 : : USA"
        End If
        ' This label also starts with "LA", which the caption keeps. The number 35 appears in two
        ' other entries as well, and the whole-label match keeps them all apart.
        If ListBoxUSA.SelectedItem = "LA CITY VIEW 35 (CA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/LACityView35CaliforniaUSA.asx?attredirects=0&d=1" : Label2.Text = "LA CITY VIEW 35 : : USA"
        End If
        ' There is no state code, so the caption is the label plus the suffix.
        If ListBoxUSA.SelectedItem = "LIBERTY CHANNEL" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/LibertyChannelUSA.asx?attredirects=0&d=1" : Label2.Text = "LIBERTY CHANNEL : : USA"
        End If
        ' This four-letter label has no state code, and its file name is the letters followed by
        ' "USA".
        If ListBoxUSA.SelectedItem = "LLBN" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/LLBNUSA.asx?attredirects=0&d=1" : Label2.Text = "LLBN : : USA"
        End If
        ' "(FL)" becomes "Florida". The caption is "MADEIRA BEACH : : USA".
        If ListBoxUSA.SelectedItem = "MADEIRA BEACH (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/MadeiraBeachFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "MADEIRA BEACH : : USA"
        End If
        ' There is no state code. The file name joins the two words in title case.
        If ListBoxUSA.SelectedItem = "MARTI NOTICIAS" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/MartiNoticiasUSA.asx?attredirects=0&d=1" : Label2.Text = "MARTI NOTICIAS : : USA"
        End If
        ' "(HI)" is spelled "Hawaii" in the file name. The caption is "MAUI TV 1 : : USA".
        If ListBoxUSA.SelectedItem = "MAUI TV 1 (HI)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/MauiTV1HawaiiUSA.asx?attredirects=0&d=1" : Label2.Text = "MAUI TV 1 : : USA"
        End If
        ' "(AZ)" becomes "Arizona" in the file name. The caption is "MESA : : USA".
        If ListBoxUSA.SelectedItem = "MESA (AZ)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/MesaArizonaUSA.asx?attredirects=0&d=1" : Label2.Text = "MESA : : USA"
        End If
        ' The label and caption say only "HOUSE OF REPRESENTATIVES", while the file name begins
        ' with "Michigan". The state shows in the list only through the "(MI)" code, and that code
        ' is dropped from the caption.
        If ListBoxUSA.SelectedItem = "HOUSE OF REPRESENTATIVES (MI)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/MichiganHouseofRepresentativesUSA.asx?attredirects=0&d=1" : Label2.Text = "HOUSE OF REPRESENTATIVES : : USA"
        End If
        ' "(FL)" becomes "Florida" in the file name. This label shares "CHANNEL 12" with the
        ' Minnesota entry, and the caption keeps the place word in front.
        If ListBoxUSA.SelectedItem = "NAPLES CHANNEL 12 (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/NaplesChannel12FloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "NAPLES CHANNEL 12 : : USA"
        End If
        ' Four NASA entries follow: EDUCATION, " - ISIS", MEDIA and plain "NASA TV". Because the
        ' test is equality, not a prefix match, plain "NASA TV" fires only for that exact label
        ' and never for the longer ones.
        If ListBoxUSA.SelectedItem = "NASA TV EDUCATION" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/NASATVEducationUSA.asx?attredirects=0&d=1" : Label2.Text = "NASA TV EDUCATION : : USA"
        End If
        ' The " - " with spaces on both sides is part of the label and the caption, while the file
        ' name writes it as "NASATV-ISIS" with no spaces.
        If ListBoxUSA.SelectedItem = "NASA TV - ISIS" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/NASATV-ISISUSA.asx?attredirects=0&d=1" : Label2.Text = "NASA TV - ISIS : : USA"
        End If
        ' This is the third of the four related entries. Its file name joins the words in title
        ' case.
        If ListBoxUSA.SelectedItem = "NASA TV MEDIA" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/NASATVMediaUSA.asx?attredirects=0&d=1" : Label2.Text = "NASA TV MEDIA : : USA"
        End If
        ' Plain "NASA TV" appears after its longer siblings. Because every block is tested anyway,
        ' the order of these four makes no difference to which one plays.
        If ListBoxUSA.SelectedItem = "NASA TV" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/NASATVUSA.asx?attredirects=0&d=1" : Label2.Text = "NASA TV : : USA"
        End If
        ' There is no state code. Both words reappear in the caption, and they are joined in title
        ' case in the file name.
        If ListBoxUSA.SelectedItem = "NATIONAL GEOGRAPHIC" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/NationalGeographicUSA.asx?attredirects=0&d=1" : Label2.Text = "NATIONAL GEOGRAPHIC : : USA"
        End If
        ' There is no state code, so the caption is the label plus the suffix.
        If ListBoxUSA.SelectedItem = "NBC RECORDED" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/NBCRecordedUSA.asx?attredirects=0&d=1" : Label2.Text = "NBC RECORDED : : USA"
        End If
        ' OCTT CHANNEL 13 and 16 differ only in the number. Both list labels carry "(WA)", but
        ' their file names contain "DistrictofColumbia", and only the "(WA)" code is dropped from
        ' the caption.
        If ListBoxUSA.SelectedItem = "OCTT CHANNEL 13 (WA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/OCTTChannel13DistrictofColumbiaUSA.asx?attredirects=0&d=1" : Label2.Text = "OCTT CHANNEL 13 : : USA"
        End If
        ' This is the second of the pair. The number 16 is the only difference from the block
        ' above, in all three places.
        If ListBoxUSA.SelectedItem = "OCTT CHANNEL 16 (WA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/OCTTChannel16DistrictofColumbiaUSA.asx?attredirects=0&d=1" : Label2.Text = "OCTT CHANNEL 16 : : USA"
        End If
        ' "OLD CARTOONS" is matched as a whole and is independent of "CARTOONS" above.
        If ListBoxUSA.SelectedItem = "OLD CARTOONS" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/OldCartoonsUSA.asx?attredirects=0&d=1" : Label2.Text = "OLD CARTOONS : : USA"
        End If
        ' "(FL)" becomes "Florida" in the file name. The caption is "ORANGE TV : : USA".
        If ListBoxUSA.SelectedItem = "ORANGE TV (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/OrangeTVFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "ORANGE TV : : USA"
        End If
        ' "(CA)" is spelled "California" in the file name. The caption is "PASADENA 56 : : USA".
        If ListBoxUSA.SelectedItem = "PASADENA 56 (CA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/Pasadena56CaliforniaUSA.asx?attredirects=0&d=1" : Label2.Text = "PASADENA 56 : : USA"
        End If
        ' "PCMA TV 199 (FL)" and "POG TV CHANNEL 199 (FL)" further down share the number 199 but
        ' are separate labels with separate playlists.
        If ListBoxUSA.SelectedItem = "PCMA TV 199 (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/PCMATV199FloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "PCMA TV 199 : : USA"
        End If
        ' PCTV ACCESS, CITYLINK and ETV are three entries with the same "(MA)" code. Only the
        ' middle word and the matching part of the file name differ.
        If ListBoxUSA.SelectedItem = "PCTV ACCESS (MA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/PCTVAccessMassachusettsUSA.asx?attredirects=0&d=1" : Label2.Text = "PCTV ACCESS : : USA"
        End If
        ' This is the middle entry of the three. Its file name writes the middle word in title
        ' case, as "Citylink".
        If ListBoxUSA.SelectedItem = "PCTV CITYLINK (MA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/PCTVCitylinkMassachusettsUSA.asx?attredirects=0&d=1" : Label2.Text = "PCTV CITYLINK : : USA"
        End If
        ' In the file name the second group of letters runs straight on from the first, as
        ' "PCTVETV", with no separator.
        If ListBoxUSA.SelectedItem = "PCTV ETV (MA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/PCTVETVMassachusettsUSA.asx?attredirects=0&d=1" : Label2.Text = "PCTV ETV : : USA"
        End If
        ' "(FL)" becomes "Florida" in the file name, and the caption is the four letters plus the
        ' suffix.
        If ListBoxUSA.SelectedItem = "PGTV (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/PGTVFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "PGTV : : USA"
        End If
        ' "(PA)" becomes "Pennsylvania". The caption is "PITTSBURGH COMMUNITY TV : : USA".
        If ListBoxUSA.SelectedItem = "PITTSBURGH COMMUNITY TV (PA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/PittsburghCommunityTVPennsylvaniaUSA.asx?attredirects=0&d=1" : Label2.Text = "PITTSBURGH COMMUNITY TV : : USA"
        End If
        ' The second entry numbered 199. Its caption keeps "CHANNEL 199", so it reads "POG TV
        ' CHANNEL 199 : : USA".
        If ListBoxUSA.SelectedItem = "POG TV CHANNEL 199 (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/POGTVChannel199FloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "POG TV CHANNEL 199 : : USA"
        End If
        ' "(GA)" is spelled "Georgia" in the file name, and the caption drops the code.
        If ListBoxUSA.SelectedItem = "RCTV (GA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/RCTVGeorgiaUSA.asx?attredirects=0&d=1" : Label2.Text = "RCTV : : USA"
        End If
        ' There is no state code. The file name title-cases the first word while keeping "TV"
        ' upper case.
        If ListBoxUSA.SelectedItem = "REELGOOD TV" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/ReelgoodTVUSA.asx?attredirects=0&d=1" : Label2.Text = "REELGOOD TV : : USA"
        End If
        ' "(MD)" becomes "Maryland" in the file name. The caption keeps both words before the
        ' bracket.
        If ListBoxUSA.SelectedItem = "ROCKVILLE CHANNEL (MD)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/RockvilleChannelMarylandUSA.asx?attredirects=0&d=1" : Label2.Text = "ROCKVILLE CHANNEL : : USA"
        End If
        ' Here "(WA)" becomes "Washington" in the file name, while the two "(WA)" entries above
        ' use "DistrictofColumbia". So the state code alone does not decide the file name.
        If ListBoxUSA.SelectedItem = "SCAN TV (WA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/ScanTVWashingtonUSA.asx?attredirects=0&d=1" : Label2.Text = "SCAN TV : : USA"
        End If
        ' This is another "(WA)" entry written as "Washington" in its file name. The caption is
        ' the five letters plus the suffix.
        If ListBoxUSA.SelectedItem = "SCCTV (WA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/SCCTVWashingtonUSA.asx?attredirects=0&d=1" : Label2.Text = "SCCTV : : USA"
        End If
        ' There is no state code. The file name joins the first two words as "SciFi".
        If ListBoxUSA.SelectedItem = "SCI FI CHANNEL" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/SciFiChannelUSA.asx?attredirects=0&d=1" : Label2.Text = "SCI FI CHANNEL : : USA"
        End If
        ' SFGTV CHANNEL 26 and 78 differ only in the number, in the label, the file name and the
        ' caption.
        If ListBoxUSA.SelectedItem = "SFGTV CHANNEL 26 (CA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/SFGTVChannel26CaliforniaUSA.asx?attredirects=0&d=1" : Label2.Text = "SFGTV CHANNEL 26 : : USA"
        End If
        ' This is the second of the pair. Only the number 78 sets it apart from the block above.
        If ListBoxUSA.SelectedItem = "SFGTV CHANNEL 78 (CA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/SFGTVChannel78CaliforniaUSA.asx?attredirects=0&d=1" : Label2.Text = "SFGTV CHANNEL 78 : : USA"
        End If
        ' "(FL)" becomes "Florida" in the file name, and the caption drops the code.
        If ListBoxUSA.SelectedItem = "SGTV (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/SGTVFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "SGTV : : USA"
        End If
        ' "(AR)" is spelled "Arkansas" in the file name. The caption keeps both words before the
        ' bracket.
        If ListBoxUSA.SelectedItem = "SHEPHERDS CHAPEL (AR)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/ShepherdsChapelArkansasUSA.asx?attredirects=0&d=1" : Label2.Text = "SHEPHERDS CHAPEL : : USA"
        End If
        ' "(OH)" becomes "Ohio" in the file name, and the caption drops the code.
        If ListBoxUSA.SelectedItem = "SPIRIT TELEVISION (OH)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/SpiritTelevisionOhioUSA.asx?attredirects=0&d=1" : Label2.Text = "SPIRIT TELEVISION : : USA"
        End If
        ' "(FL)" becomes "Florida". In the file name the first word is title-cased while the call
        ' letters stay upper case.
        If ListBoxUSA.SelectedItem = "SUPERCHANNEL WACX (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/SuperchannelWACXFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "SUPERCHANNEL WACX : : USA"
        End If
        ' With no state code, the caption is the three-word label plus the suffix.
        If ListBoxUSA.SelectedItem = "SUPREME MASTER TV" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/SupremeMasterTVUSA.asx?attredirects=0&d=1" : Label2.Text = "SUPREME MASTER TV : : USA"
        End If
        ' "TBN (CA)" and "TBN ENLACE" on the next block share a prefix. The state code makes the
        ' first label distinct, and it is removed from the caption, which reads "TBN : : USA".
        If ListBoxUSA.SelectedItem = "TBN (CA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/TBNCaliforniaUSA.asx?attredirects=0&d=1" : Label2.Text = "TBN : : USA"
        End If
        ' This is the second of the prefix pair. It has no state code, so the caption is the label
        ' plus the suffix.
        If ListBoxUSA.SelectedItem = "TBN ENLACE" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/TBNEnlaceUSA.asx?attredirects=0&d=1" : Label2.Text = "TBN ENLACE : : USA"
        End If
        ' This one-word label begins with the same letters as the next label, which has a space
        ' after them. Equality keeps the two apart, and the order of the blocks does not matter
        ' for matching.
        If ListBoxUSA.SelectedItem = "TELEGRACIA" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/TelegraciaUSA.asx?attredirects=0&d=1" : Label2.Text = "TELEGRACIA : : USA"
        End If
        ' "(FL)" becomes "Florida" in the file name. The caption keeps both words before the
        ' bracket.
        If ListBoxUSA.SelectedItem = "TELE MIAMI (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/TeleMiamiFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "TELE MIAMI : : USA"
        End If
        ' "(AZ)" is spelled "Arizona" in the file name. The caption is "TEMPE 11 : : USA".
        If ListBoxUSA.SelectedItem = "TEMPE 11 (AZ)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/Tempe11ArizonaUSA.asx?attredirects=0&d=1" : Label2.Text = "TEMPE 11 : : USA"
        End If
        ' There is no state code. Every word of the label, including "THE", appears in the
        ' caption.
        If ListBoxUSA.SelectedItem = "THE KNOT TV" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/TheKnotTVUSA.asx?attredirects=0&d=1" : Label2.Text = "THE KNOT TV : : USA"
        End If
        ' There is no state code. The caption is "THRILLER CLASSICS : : USA".
        If ListBoxUSA.SelectedItem = "THRILLER CLASSICS" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/ThrillerClassicsUSA.asx?attredirects=0&d=1" : Label2.Text = "THRILLER CLASSICS : : USA"
        End If
        ' The label is all upper case, while the file name writes it with two capitals, as
        ' "TubTub".
        If ListBoxUSA.SelectedItem = "TUBTUB" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/TubTubUSA.asx?attredirects=0&d=1" : Label2.Text = "TUBTUB : : USA"
        End If
        ' "TV 23 (GA)" and "VICKSBURG TV 23 (MS)" both contain "TV 23". The whole-label comparison
        ' keeps them apart.
        If ListBoxUSA.SelectedItem = "TV 23 (GA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/TV23GeorgiaUSA.asx?attredirects=0&d=1" : Label2.Text = "TV 23 : : USA"
        End If
        ' "TV 48 (VA)" and "WCTV 48 (VA)" share a number and a state code, and both map to
        ' Virginia file names. The full label text is what separates them.
        If ListBoxUSA.SelectedItem = "TV 48 (VA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/TV48VirginiaUSA.asx?attredirects=0&d=1" : Label2.Text = "TV 48 : : USA"
        End If
        ' "(GA)" becomes "Georgia" in the file name. The caption keeps "TV" and the place word.
        If ListBoxUSA.SelectedItem = "TV GWINNETT (GA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/TVGwinnettGeorgiaUSA.asx?attredirects=0&d=1" : Label2.Text = "TV GWINNETT : : USA"
        End If
        ' This three-letter label has no state code, and its file name is the letters followed by
        ' "USA".
        If ListBoxUSA.SelectedItem = "TVU" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/TVUUSA.asx?attredirects=0&d=1" : Label2.Text = "TVU : : USA"
        End If
        ' This four-letter label has no state code, so the caption is the letters plus the suffix.
        If ListBoxUSA.SelectedItem = "UATV" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/UATVUSA.asx?attredirects=0&d=1" : Label2.Text = "UATV : : USA"
        End If
        ' In this file name "MIssouri" is written with two capitals, while the label uses the code
        ' "(MO)". The URL is passed to the player exactly as typed.
        If ListBoxUSA.SelectedItem = "UBN TV (MO)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/UBNTVMIssouriUSA.asx?attredirects=0&d=1" : Label2.Text = "UBN TV : : USA"
        End If
        ' "(MS)" is spelled "Mississippi" in the file name. The caption keeps both words before
        ' the bracket.
        If ListBoxUSA.SelectedItem = "UNITY BROADCASTING (MS)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/UnityBroadcastingMississippiUSA.asx?attredirects=0&d=1" : Label2.Text = "UNITY BROADCASTING : : USA"
        End If
        ' "UW2 TV" and "UWTV" on the next block differ by one character and a space, and each has
        ' its own playlist.
        If ListBoxUSA.SelectedItem = "UW2 TV" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/UW2TVUSA.asx?attredirects=0&d=1" : Label2.Text = "UW2 TV : : USA"
        End If
        ' This is the second of the pair. Its label has no space, and its file name is the letters
        ' followed by "USA".
        If ListBoxUSA.SelectedItem = "UWTV" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/UWTVUSA.asx?attredirects=0&d=1" : Label2.Text = "UWTV : : USA"
        End If
        ' "(MS)" becomes "Mississippi". The caption keeps the place word and the number 23, which
        ' sets it apart from the Georgia entry.
        If ListBoxUSA.SelectedItem = "VICKSBURG TV 23 (MS)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/VicksburgTV23MississippiUSA.asx?attredirects=0&d=1" : Label2.Text = "VICKSBURG TV 23 : : USA"
        End If
        ' "(FL)" becomes "Florida" in the file name, and the caption drops the code.
        If ListBoxUSA.SelectedItem = "VISION TV (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/VisionTVFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "VISION TV : : USA"
        End If
        ' "(AL)" is spelled "Alabama" in the file name. The city word is kept in the caption.
        If ListBoxUSA.SelectedItem = "WBRC BIRMINGHAM (AL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WBRCBirminghamAlabamaUSA.asx?attredirects=0&d=1" : Label2.Text = "WBRC BIRMINGHAM : : USA"
        End If
        ' "(FL)" becomes "Florida" in the file name. The caption is the four letters plus the
        ' suffix.
        If ListBoxUSA.SelectedItem = "WCLF (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WCLFFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "WCLF : : USA"
        End If
        ' The second Virginia entry numbered 48. See "TV 48 (VA)" above.
        If ListBoxUSA.SelectedItem = "WCTV 48 (VA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WCTV48VirginiaUSA.asx?attredirects=0&d=1" : Label2.Text = "WCTV 48 : : USA"
        End If
        ' Here "(LA)" is a state code, spelled "Louisiana" in the file name and dropped from the
        ' caption. The leading "LA" of the two "(CA)" entries, by contrast, stays in their
        ' captions.
        If ListBoxUSA.SelectedItem = "WDSU (LA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WDSULouisianaUSA.asx?attredirects=0&d=1" : Label2.Text = "WDSU : : USA"
        End If
        ' "(FL)" becomes "Florida" in the file name, and the caption drops the code.
        If ListBoxUSA.SelectedItem = "WESH (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WESHFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "WESH : : USA"
        End If
        ' "(IL)" is spelled "Illinois" in the file name. Two more Illinois entries follow.
        If ListBoxUSA.SelectedItem = "WETN (IL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WETNIllinoisUSA.asx?attredirects=0&d=1" : Label2.Text = "WETN : : USA"
        End If
        ' "WFLD CHICAGO (IL)" and "WFLD (IL)" on the next block are separate entries with separate
        ' playlists. After the state code is dropped, their captions are "WFLD CHICAGO : : USA"
        ' and "WFLD : : USA".
        If ListBoxUSA.SelectedItem = "WFLD CHICAGO (IL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WFLDChicagoIllinoisUSA.asx?attredirects=0&d=1" : Label2.Text = "WFLD CHICAGO : : USA"
        End If
        ' Matches only the bare "WFLD (IL)". A list entry reading "WFLD CHICAGO (IL)" runs the
        ' block above instead.
        If ListBoxUSA.SelectedItem = "WFLD (IL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WFLDIllinoisUSA.asx?attredirects=0&d=1" : Label2.Text = "WFLD : : USA"
        End If
        ' "(CT)" becomes "Connecticut" in the file name, and the caption is the four letters plus
        ' the suffix.
        If ListBoxUSA.SelectedItem = "WFSB (CT)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WFSBConnecticutUSA.asx?attredirects=0&d=1" : Label2.Text = "WFSB : : USA"
        End If
        ' "(FL)" becomes "Florida" in the file name, and the caption drops the code.
        If ListBoxUSA.SelectedItem = "WHBR (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WHBRFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "WHBR : : USA"
        End If
        ' "(NY)" is spelled "NewYork" in the file name. The caption is the six-letter label plus
        ' the suffix.
        If ListBoxUSA.SelectedItem = "WHOHTV (NY)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WHOHTVNewYorkUSA.asx?attredirects=0&d=1" : Label2.Text = "WHOHTV : : USA"
        End If
        ' "(MI)" becomes "Michigan" at the end of the file name, unlike the House of
        ' Representatives entry, whose file name starts with it. The caption keeps "TV 33".
        If ListBoxUSA.SelectedItem = "WHPR TV 33 (MI)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WHPRTV33MichiganUSA.asx?attredirects=0&d=1" : Label2.Text = "WHPR TV 33 : : USA"
        End If
        ' "(WI)" is spelled "Wisconsin" in the file name. A second Wisconsin entry appears a few
        ' blocks later.
        If ListBoxUSA.SelectedItem = "WISC (WI)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WISCWisconsinUSA.asx?attredirects=0&d=1" : Label2.Text = "WISC : : USA"
        End If
        ' There is no state code, so the caption keeps the trailing "TV" and adds the suffix.
        If ListBoxUSA.SelectedItem = "WJHJ TV" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WJHJTVUSA.asx?attredirects=0&d=1" : Label2.Text = "WJHJ TV : : USA"
        End If
        ' "(FL)" becomes "Florida". The city word stays in the caption and comes before the state
        ' in the file name.
        If ListBoxUSA.SelectedItem = "WJXT JACKSONVILLE (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WJXTJacksonvilleFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "WJXT JACKSONVILLE : : USA"
        End If
        ' "(MS)" becomes "Mississippi" in the file name, and the caption drops the code.
        If ListBoxUSA.SelectedItem = "WKFK (MS)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WKFKMississippiUSA.asx?attredirects=0&d=1" : Label2.Text = "WKFK : : USA"
        End If
        ' "(ME)" is spelled "Maine" in the file name. The caption is the four letters plus the
        ' suffix.
        If ListBoxUSA.SelectedItem = "WMTW (ME)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WMTWMaineUSA.asx?attredirects=0&d=1" : Label2.Text = "WMTW : : USA"
        End If
        ' "(FL)" becomes "Florida". The caption keeps all four words before the bracket, including
        ' "TV NETWORK".
        If ListBoxUSA.SelectedItem = "WRXY CHRISTIAN TV NETWORK (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WRXYChristianTVNetworkFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "WRXY CHRISTIAN TV NETWORK : : USA"
        End If
        ' This is the second "(WI)" entry, also written "Wisconsin" in its file name.
        If ListBoxUSA.SelectedItem = "WSAW (WI)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WSAWWisconsinUSA.asx?attredirects=0&d=1" : Label2.Text = "WSAW : : USA"
        End If
        ' "(SC)" becomes "SouthCarolina" in the file name, written as one word.
        If ListBoxUSA.SelectedItem = "WSPA (SC)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WSPASouthCarolinaUSA.asx?attredirects=0&d=1" : Label2.Text = "WSPA : : USA"
        End If
        ' The label writes "TV35" with no space, and the caption and the file name keep it that
        ' way.
        If ListBoxUSA.SelectedItem = "WSPF TV35 (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WSPFTV35FloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "WSPF TV35 : : USA"
        End If
        ' Unlike the other entries, this caption keeps the state as "WSTV NC : : USA". Without it,
        ' the caption would read the same as the plain "WSTV" entry on the next block. The
        ' parentheses are dropped, but "NC" stays.
        If ListBoxUSA.SelectedItem = "WSTV (NC)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WSTVNorthCarolinaUSA.asx?attredirects=0&d=1" : Label2.Text = "WSTV NC : : USA"
        End If
        ' The plain "WSTV" label with no state code. Its caption is "WSTV : : USA", which differs
        ' from the North Carolina entry above only because that one keeps "NC".
        If ListBoxUSA.SelectedItem = "WSTV" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WSTVUSA.asx?attredirects=0&d=1" : Label2.Text = "WSTV : : USA"
        End If
        ' "(WV)" becomes "WestVirginia" in the file name, which is different from the "Virginia"
        ' used for the "(VA)" entries.
        If ListBoxUSA.SelectedItem = "WTAP (WV)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WTAPWestVirginiaUSA.asx?attredirects=0&d=1" : Label2.Text = "WTAP : : USA"
        End If
        ' "(FL)" becomes "Florida" in the file name. The caption keeps "TV" and drops the code.
        If ListBoxUSA.SelectedItem = "WUWF TV (FL)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WUWFTVFloridaUSA.asx?attredirects=0&d=1" : Label2.Text = "WUWF TV : : USA"
        End If
        ' "(NY)" is spelled "NewYork" in the file name, and the caption is the four letters plus
        ' the suffix.
        If ListBoxUSA.SelectedItem = "WVVH (NY)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WVVHNewYorkUSA.asx?attredirects=0&d=1" : Label2.Text = "WVVH : : USA"
        End If
        ' "(PA)" becomes "Pennsylvania". The number 35 stays in the caption and is joined to the
        ' letters in the file name.
        If ListBoxUSA.SelectedItem = "WYLN 35 (PA)" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/WYLN35PennsylvaniaUSA.asx?attredirects=0&d=1" : Label2.Text = "WYLN 35 : : USA"
        End If
        ' Last of the blocks. Adding a channel means adding another block of the same shape. That
        ' block needs a label that exactly matches the new list entry, its own playlist URL, and a
        ' caption made from the label without the state code plus " : : USA". The BringToFront
        ' calls must keep their order, with wmp raised first.
        If ListBoxUSA.SelectedItem = "YOUNG TURKS" Then : Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://sites.google.com/site/evvano/extra/usa/YoungTurksUSA.asx?attredirects=0&d=1" : Label2.Text = "YOUNG TURKS : : USA"
        End If
    End Sub

End Class
