' Handles the main form's menu commands: recolouring the navigation buttons and panels to a chosen
' theme, saving, loading and clearing the favourites list as a text file, checking a web-hosted
' text file for this build's version, refreshing a status-bar clock, and switching from the media
' player to the Flash control. Each theme handler writes a three-colour scheme to the same fixed
' set of controls and then checks only its own menu item. The favourites file holds one list item
' per line; the save handler writes it and the load handler reads it back line by line. The
' handlers here declare no fields and share no variables, so all state lives in the
' designer-created controls.
Imports System.Net
Imports System.IO
Imports AxShockwaveFlashObjects
Imports WMPLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies the gray theme. Each affected button rests at DimGray, turns Black while pressed and
    ''' Gray under the pointer, so pressing reads darker and hovering lighter than the resting
    ''' colour. The other theme handlers in this file follow the same pattern with their own three
    ''' colours.
    ''' </summary>
    Private Sub DIMGRAYToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DIMGRAYToolStripMenuItem.Click

        ' FlatAppearance colours only take effect when the button's FlatStyle is Flat; with
        ' another style only the BackColor change is visible.
        BIH.BackColor = Color.DimGray
        BIH.FlatAppearance.MouseDownBackColor = Color.Black
        BIH.FlatAppearance.MouseOverBackColor = Color.Gray

        HRV.BackColor = Color.DimGray
        HRV.FlatAppearance.MouseDownBackColor = Color.Black
        HRV.FlatAppearance.MouseOverBackColor = Color.Gray

        MKD.BackColor = Color.DimGray
        MKD.FlatAppearance.MouseDownBackColor = Color.Black
        MKD.FlatAppearance.MouseOverBackColor = Color.Gray

        MNE.BackColor = Color.DimGray
        MNE.FlatAppearance.MouseDownBackColor = Color.Black
        MNE.FlatAppearance.MouseOverBackColor = Color.Gray

        SRB.BackColor = Color.DimGray
        SRB.FlatAppearance.MouseDownBackColor = Color.Black
        SRB.FlatAppearance.MouseOverBackColor = Color.Gray

        SVN.BackColor = Color.DimGray
        SVN.FlatAppearance.MouseDownBackColor = Color.Black
        SVN.FlatAppearance.MouseOverBackColor = Color.Gray

        EXTRA.BackColor = Color.DimGray
        EXTRA.FlatAppearance.MouseDownBackColor = Color.Black
        EXTRA.FlatAppearance.MouseOverBackColor = Color.Gray

        FILM.BackColor = Color.DimGray
        FILM.FlatAppearance.MouseDownBackColor = Color.Black
        FILM.FlatAppearance.MouseOverBackColor = Color.Gray

        ' The numbered buttons get exactly the same treatment as the named ones, so all of them
        ' match whatever theme was chosen last.
        Button17.BackColor = Color.DimGray
        Button17.FlatAppearance.MouseDownBackColor = Color.Black
        Button17.FlatAppearance.MouseOverBackColor = Color.Gray

        Button3.BackColor = Color.DimGray
        Button3.FlatAppearance.MouseDownBackColor = Color.Black
        Button3.FlatAppearance.MouseOverBackColor = Color.Gray

        ' The label, rich text box and favourites list have no pressed or hover state, so only
        ' their background colour is changed.
        Label2.BackColor = Color.DimGray
        RichTextBox2.BackColor = Color.DimGray
        FAVORITES.BackColor = Color.DimGray

        Button1.BackColor = Color.DimGray
        Button1.FlatAppearance.MouseDownBackColor = Color.Black
        Button1.FlatAppearance.MouseOverBackColor = Color.Gray

        Button2.BackColor = Color.DimGray
        Button2.FlatAppearance.MouseDownBackColor = Color.Black
        Button2.FlatAppearance.MouseOverBackColor = Color.Gray

        Button8.BackColor = Color.DimGray
        Button8.FlatAppearance.MouseDownBackColor = Color.Black
        Button8.FlatAppearance.MouseOverBackColor = Color.Gray

        Button9.BackColor = Color.DimGray
        Button9.FlatAppearance.MouseDownBackColor = Color.Black
        Button9.FlatAppearance.MouseOverBackColor = Color.Gray

        Button10.BackColor = Color.DimGray
        Button10.FlatAppearance.MouseDownBackColor = Color.Black
        Button10.FlatAppearance.MouseOverBackColor = Color.Gray

        ' ToolStripMenuItem has no built-in exclusive grouping, so every theme handler unchecks
        ' all eight theme items and checks its own. A new theme item needs a line in each handler,
        ' otherwise two items can appear checked at once.
        DEFAULTToolStripMenuItem.Checked = False
        DARKORANGEToolStripMenuItem1.Checked = False
        DIMGRAYToolStripMenuItem.Checked = True
        FORESTGREENToolStripMenuItem1.Checked = False
        TEALToolStripMenuItem.Checked = False
        SIENNAToolStripMenuItem.Checked = False
        DARKVIOLETToolStripMenuItem.Checked = False
        DEEPPINKToolStripMenuItem.Checked = False

    End Sub

    ''' <summary>
    ''' Green theme: ForestGreen at rest, DarkGreen when pressed, LimeGreen on hover, applied to the
    ''' same fifteen buttons and three other controls as the gray handler. A control added to one
    ''' theme handler has to be added to all of them, or it keeps the previous theme's colours after
    ''' a switch.
    ''' </summary>
    Private Sub FORESTGREENToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles FORESTGREENToolStripMenuItem1.Click

        BIH.BackColor = Color.ForestGreen
        BIH.FlatAppearance.MouseDownBackColor = Color.DarkGreen
        BIH.FlatAppearance.MouseOverBackColor = Color.LimeGreen

        HRV.BackColor = Color.ForestGreen
        HRV.FlatAppearance.MouseDownBackColor = Color.DarkGreen
        HRV.FlatAppearance.MouseOverBackColor = Color.LimeGreen

        MKD.BackColor = Color.ForestGreen
        MKD.FlatAppearance.MouseDownBackColor = Color.DarkGreen
        MKD.FlatAppearance.MouseOverBackColor = Color.LimeGreen

        MNE.BackColor = Color.ForestGreen
        MNE.FlatAppearance.MouseDownBackColor = Color.DarkGreen
        MNE.FlatAppearance.MouseOverBackColor = Color.LimeGreen

        SRB.BackColor = Color.ForestGreen
        SRB.FlatAppearance.MouseDownBackColor = Color.DarkGreen
        SRB.FlatAppearance.MouseOverBackColor = Color.LimeGreen

        SVN.BackColor = Color.ForestGreen
        SVN.FlatAppearance.MouseDownBackColor = Color.DarkGreen
        SVN.FlatAppearance.MouseOverBackColor = Color.LimeGreen

        EXTRA.BackColor = Color.ForestGreen
        EXTRA.FlatAppearance.MouseDownBackColor = Color.DarkGreen
        EXTRA.FlatAppearance.MouseOverBackColor = Color.LimeGreen

        FILM.BackColor = Color.ForestGreen
        FILM.FlatAppearance.MouseDownBackColor = Color.DarkGreen
        FILM.FlatAppearance.MouseOverBackColor = Color.LimeGreen

        Button17.BackColor = Color.ForestGreen
        Button17.FlatAppearance.MouseDownBackColor = Color.DarkGreen
        Button17.FlatAppearance.MouseOverBackColor = Color.LimeGreen

        Button3.BackColor = Color.ForestGreen
        Button3.FlatAppearance.MouseDownBackColor = Color.DarkGreen
        Button3.FlatAppearance.MouseOverBackColor = Color.LimeGreen

        ' Same three non-button controls as in the other themes; only their background follows the
        ' theme.
        Label2.BackColor = Color.ForestGreen
        RichTextBox2.BackColor = Color.ForestGreen
        FAVORITES.BackColor = Color.ForestGreen

        Button1.BackColor = Color.ForestGreen
        Button1.FlatAppearance.MouseDownBackColor = Color.DarkGreen
        Button1.FlatAppearance.MouseOverBackColor = Color.LimeGreen

        Button2.BackColor = Color.ForestGreen
        Button2.FlatAppearance.MouseDownBackColor = Color.DarkGreen
        Button2.FlatAppearance.MouseOverBackColor = Color.LimeGreen

        Button8.BackColor = Color.ForestGreen
        Button8.FlatAppearance.MouseDownBackColor = Color.DarkGreen
        Button8.FlatAppearance.MouseOverBackColor = Color.LimeGreen

        Button9.BackColor = Color.ForestGreen
        Button9.FlatAppearance.MouseDownBackColor = Color.DarkGreen
        Button9.FlatAppearance.MouseOverBackColor = Color.LimeGreen

        Button10.BackColor = Color.ForestGreen
        Button10.FlatAppearance.MouseDownBackColor = Color.DarkGreen
        Button10.FlatAppearance.MouseOverBackColor = Color.LimeGreen

        ' Only the forest green item ends up checked. This list of eight items must stay in step
        ' with the other handlers.
        DEFAULTToolStripMenuItem.Checked = False
        DARKORANGEToolStripMenuItem1.Checked = False
        DIMGRAYToolStripMenuItem.Checked = False
        FORESTGREENToolStripMenuItem1.Checked = True
        TEALToolStripMenuItem.Checked = False
        SIENNAToolStripMenuItem.Checked = False
        DARKVIOLETToolStripMenuItem.Checked = False
        DEEPPINKToolStripMenuItem.Checked = False

    End Sub

    ''' <summary>
    ''' Teal theme: Teal at rest, DarkSlateGray when pressed, LightSeaGreen on hover, over the same
    ''' set of controls and in the same order as the other themes.
    ''' </summary>
    Private Sub TEALToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TEALToolStripMenuItem.Click

        BIH.BackColor = Color.Teal
        BIH.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        BIH.FlatAppearance.MouseOverBackColor = Color.LightSeaGreen

        HRV.BackColor = Color.Teal
        HRV.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        HRV.FlatAppearance.MouseOverBackColor = Color.LightSeaGreen

        MKD.BackColor = Color.Teal
        MKD.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        MKD.FlatAppearance.MouseOverBackColor = Color.LightSeaGreen

        MNE.BackColor = Color.Teal
        MNE.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        MNE.FlatAppearance.MouseOverBackColor = Color.LightSeaGreen

        SRB.BackColor = Color.Teal
        SRB.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        SRB.FlatAppearance.MouseOverBackColor = Color.LightSeaGreen

        SVN.BackColor = Color.Teal
        SVN.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        SVN.FlatAppearance.MouseOverBackColor = Color.LightSeaGreen

        EXTRA.BackColor = Color.Teal
        EXTRA.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        EXTRA.FlatAppearance.MouseOverBackColor = Color.LightSeaGreen

        FILM.BackColor = Color.Teal
        FILM.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        FILM.FlatAppearance.MouseOverBackColor = Color.LightSeaGreen

        Button17.BackColor = Color.Teal
        Button17.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Button17.FlatAppearance.MouseOverBackColor = Color.LightSeaGreen

        Button3.BackColor = Color.Teal
        Button3.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Button3.FlatAppearance.MouseOverBackColor = Color.LightSeaGreen

        Label2.BackColor = Color.Teal
        RichTextBox2.BackColor = Color.Teal
        FAVORITES.BackColor = Color.Teal

        Button1.BackColor = Color.Teal
        Button1.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Button1.FlatAppearance.MouseOverBackColor = Color.LightSeaGreen

        Button2.BackColor = Color.Teal
        Button2.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Button2.FlatAppearance.MouseOverBackColor = Color.LightSeaGreen

        Button8.BackColor = Color.Teal
        Button8.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Button8.FlatAppearance.MouseOverBackColor = Color.LightSeaGreen

        Button9.BackColor = Color.Teal
        Button9.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Button9.FlatAppearance.MouseOverBackColor = Color.LightSeaGreen

        Button10.BackColor = Color.Teal
        Button10.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Button10.FlatAppearance.MouseOverBackColor = Color.LightSeaGreen

        ' Leaves only the teal item checked, matching the colours just applied.
        DEFAULTToolStripMenuItem.Checked = False
        DARKORANGEToolStripMenuItem1.Checked = False
        DIMGRAYToolStripMenuItem.Checked = False
        FORESTGREENToolStripMenuItem1.Checked = False
        TEALToolStripMenuItem.Checked = True
        SIENNAToolStripMenuItem.Checked = False
        DARKVIOLETToolStripMenuItem.Checked = False
        DEEPPINKToolStripMenuItem.Checked = False

    End Sub

    ''' <summary>
    ''' Sienna theme: Sienna at rest, SaddleBrown when pressed, Chocolate on hover, over the same
    ''' controls as the other theme handlers.
    ''' </summary>
    Private Sub SIENNAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SIENNAToolStripMenuItem.Click

        BIH.BackColor = Color.Sienna
        BIH.FlatAppearance.MouseDownBackColor = Color.SaddleBrown
        BIH.FlatAppearance.MouseOverBackColor = Color.Chocolate

        HRV.BackColor = Color.Sienna
        HRV.FlatAppearance.MouseDownBackColor = Color.SaddleBrown
        HRV.FlatAppearance.MouseOverBackColor = Color.Chocolate

        MKD.BackColor = Color.Sienna
        MKD.FlatAppearance.MouseDownBackColor = Color.SaddleBrown
        MKD.FlatAppearance.MouseOverBackColor = Color.Chocolate

        MNE.BackColor = Color.Sienna
        MNE.FlatAppearance.MouseDownBackColor = Color.SaddleBrown
        MNE.FlatAppearance.MouseOverBackColor = Color.Chocolate

        SRB.BackColor = Color.Sienna
        SRB.FlatAppearance.MouseDownBackColor = Color.SaddleBrown
        SRB.FlatAppearance.MouseOverBackColor = Color.Chocolate

        SVN.BackColor = Color.Sienna
        SVN.FlatAppearance.MouseDownBackColor = Color.SaddleBrown
        SVN.FlatAppearance.MouseOverBackColor = Color.Chocolate

        EXTRA.BackColor = Color.Sienna
        EXTRA.FlatAppearance.MouseDownBackColor = Color.SaddleBrown
        EXTRA.FlatAppearance.MouseOverBackColor = Color.Chocolate

        FILM.BackColor = Color.Sienna
        FILM.FlatAppearance.MouseDownBackColor = Color.SaddleBrown
        FILM.FlatAppearance.MouseOverBackColor = Color.Chocolate

        Button17.BackColor = Color.Sienna
        Button17.FlatAppearance.MouseDownBackColor = Color.SaddleBrown
        Button17.FlatAppearance.MouseOverBackColor = Color.Chocolate

        Button3.BackColor = Color.Sienna
        Button3.FlatAppearance.MouseDownBackColor = Color.SaddleBrown
        Button3.FlatAppearance.MouseOverBackColor = Color.Chocolate

        Label2.BackColor = Color.Sienna
        RichTextBox2.BackColor = Color.Sienna
        FAVORITES.BackColor = Color.Sienna

        Button1.BackColor = Color.Sienna
        Button1.FlatAppearance.MouseDownBackColor = Color.SaddleBrown
        Button1.FlatAppearance.MouseOverBackColor = Color.Chocolate

        Button2.BackColor = Color.Sienna
        Button2.FlatAppearance.MouseDownBackColor = Color.SaddleBrown
        Button2.FlatAppearance.MouseOverBackColor = Color.Chocolate

        Button8.BackColor = Color.Sienna
        Button8.FlatAppearance.MouseDownBackColor = Color.SaddleBrown
        Button8.FlatAppearance.MouseOverBackColor = Color.Chocolate

        Button9.BackColor = Color.Sienna
        Button9.FlatAppearance.MouseDownBackColor = Color.SaddleBrown
        Button9.FlatAppearance.MouseOverBackColor = Color.Chocolate

        Button10.BackColor = Color.Sienna
        Button10.FlatAppearance.MouseDownBackColor = Color.SaddleBrown
        Button10.FlatAppearance.MouseOverBackColor = Color.Chocolate

        ' Leaves only the sienna item checked.
        DEFAULTToolStripMenuItem.Checked = False
        DARKORANGEToolStripMenuItem1.Checked = False
        DIMGRAYToolStripMenuItem.Checked = False
        FORESTGREENToolStripMenuItem1.Checked = False
        TEALToolStripMenuItem.Checked = False
        SIENNAToolStripMenuItem.Checked = True
        DARKVIOLETToolStripMenuItem.Checked = False
        DEEPPINKToolStripMenuItem.Checked = False

    End Sub

    ''' <summary>
    ''' Violet theme: DarkViolet at rest, Indigo when pressed, MediumOrchid on hover, over the same
    ''' controls as the other theme handlers.
    ''' </summary>
    Private Sub DARKVIOLETToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DARKVIOLETToolStripMenuItem.Click

        BIH.BackColor = Color.DarkViolet
        BIH.FlatAppearance.MouseDownBackColor = Color.Indigo
        BIH.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        HRV.BackColor = Color.DarkViolet
        HRV.FlatAppearance.MouseDownBackColor = Color.Indigo
        HRV.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        MKD.BackColor = Color.DarkViolet
        MKD.FlatAppearance.MouseDownBackColor = Color.Indigo
        MKD.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        MNE.BackColor = Color.DarkViolet
        MNE.FlatAppearance.MouseDownBackColor = Color.Indigo
        MNE.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        SRB.BackColor = Color.DarkViolet
        SRB.FlatAppearance.MouseDownBackColor = Color.Indigo
        SRB.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        SVN.BackColor = Color.DarkViolet
        SVN.FlatAppearance.MouseDownBackColor = Color.Indigo
        SVN.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        EXTRA.BackColor = Color.DarkViolet
        EXTRA.FlatAppearance.MouseDownBackColor = Color.Indigo
        EXTRA.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        FILM.BackColor = Color.DarkViolet
        FILM.FlatAppearance.MouseDownBackColor = Color.Indigo
        FILM.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        Button17.BackColor = Color.DarkViolet
        Button17.FlatAppearance.MouseDownBackColor = Color.Indigo
        Button17.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        Button3.BackColor = Color.DarkViolet
        Button3.FlatAppearance.MouseDownBackColor = Color.Indigo
        Button3.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        Label2.BackColor = Color.DarkViolet
        RichTextBox2.BackColor = Color.DarkViolet
        FAVORITES.BackColor = Color.DarkViolet

        Button1.BackColor = Color.DarkViolet
        Button1.FlatAppearance.MouseDownBackColor = Color.Indigo
        Button1.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        Button2.BackColor = Color.DarkViolet
        Button2.FlatAppearance.MouseDownBackColor = Color.Indigo
        Button2.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        Button8.BackColor = Color.DarkViolet
        Button8.FlatAppearance.MouseDownBackColor = Color.Indigo
        Button8.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        Button9.BackColor = Color.DarkViolet
        Button9.FlatAppearance.MouseDownBackColor = Color.Indigo
        Button9.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        Button10.BackColor = Color.DarkViolet
        Button10.FlatAppearance.MouseDownBackColor = Color.Indigo
        Button10.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        ' Leaves only the dark violet item checked.
        DEFAULTToolStripMenuItem.Checked = False
        DARKORANGEToolStripMenuItem1.Checked = False
        DIMGRAYToolStripMenuItem.Checked = False
        FORESTGREENToolStripMenuItem1.Checked = False
        TEALToolStripMenuItem.Checked = False
        SIENNAToolStripMenuItem.Checked = False
        DARKVIOLETToolStripMenuItem.Checked = True
        DEEPPINKToolStripMenuItem.Checked = False

    End Sub

    ''' <summary>
    ''' Pink theme: DeepPink at rest, MediumVioletRed when pressed, HotPink on hover, over the same
    ''' controls as the other theme handlers.
    ''' </summary>
    Private Sub DEEPPINKToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DEEPPINKToolStripMenuItem.Click

        BIH.BackColor = Color.DeepPink
        BIH.FlatAppearance.MouseDownBackColor = Color.MediumVioletRed
        BIH.FlatAppearance.MouseOverBackColor = Color.HotPink

        HRV.BackColor = Color.DeepPink
        HRV.FlatAppearance.MouseDownBackColor = Color.MediumVioletRed
        HRV.FlatAppearance.MouseOverBackColor = Color.HotPink

        MKD.BackColor = Color.DeepPink
        MKD.FlatAppearance.MouseDownBackColor = Color.MediumVioletRed
        MKD.FlatAppearance.MouseOverBackColor = Color.HotPink

        MNE.BackColor = Color.DeepPink
        MNE.FlatAppearance.MouseDownBackColor = Color.MediumVioletRed
        MNE.FlatAppearance.MouseOverBackColor = Color.HotPink

        SRB.BackColor = Color.DeepPink
        SRB.FlatAppearance.MouseDownBackColor = Color.MediumVioletRed
        SRB.FlatAppearance.MouseOverBackColor = Color.HotPink

        SVN.BackColor = Color.DeepPink
        SVN.FlatAppearance.MouseDownBackColor = Color.MediumVioletRed
        SVN.FlatAppearance.MouseOverBackColor = Color.HotPink

        EXTRA.BackColor = Color.DeepPink
        EXTRA.FlatAppearance.MouseDownBackColor = Color.MediumVioletRed
        EXTRA.FlatAppearance.MouseOverBackColor = Color.HotPink

        FILM.BackColor = Color.DeepPink
        FILM.FlatAppearance.MouseDownBackColor = Color.MediumVioletRed
        FILM.FlatAppearance.MouseOverBackColor = Color.HotPink

        Button17.BackColor = Color.DeepPink
        Button17.FlatAppearance.MouseDownBackColor = Color.MediumVioletRed
        Button17.FlatAppearance.MouseOverBackColor = Color.HotPink

        Button3.BackColor = Color.DeepPink
        Button3.FlatAppearance.MouseDownBackColor = Color.MediumVioletRed
        Button3.FlatAppearance.MouseOverBackColor = Color.HotPink

        Label2.BackColor = Color.DeepPink
        RichTextBox2.BackColor = Color.DeepPink
        FAVORITES.BackColor = Color.DeepPink

        Button1.BackColor = Color.DeepPink
        Button1.FlatAppearance.MouseDownBackColor = Color.MediumVioletRed
        Button1.FlatAppearance.MouseOverBackColor = Color.HotPink

        Button2.BackColor = Color.DeepPink
        Button2.FlatAppearance.MouseDownBackColor = Color.MediumVioletRed
        Button2.FlatAppearance.MouseOverBackColor = Color.HotPink

        Button8.BackColor = Color.DeepPink
        Button8.FlatAppearance.MouseDownBackColor = Color.MediumVioletRed
        Button8.FlatAppearance.MouseOverBackColor = Color.HotPink

        Button9.BackColor = Color.DeepPink
        Button9.FlatAppearance.MouseDownBackColor = Color.MediumVioletRed
        Button9.FlatAppearance.MouseOverBackColor = Color.HotPink

        Button10.BackColor = Color.DeepPink
        Button10.FlatAppearance.MouseDownBackColor = Color.MediumVioletRed
        Button10.FlatAppearance.MouseOverBackColor = Color.HotPink

        ' Leaves only the deep pink item checked.
        DEFAULTToolStripMenuItem.Checked = False
        DARKORANGEToolStripMenuItem1.Checked = False
        DIMGRAYToolStripMenuItem.Checked = False
        FORESTGREENToolStripMenuItem1.Checked = False
        TEALToolStripMenuItem.Checked = False
        SIENNAToolStripMenuItem.Checked = False
        DARKVIOLETToolStripMenuItem.Checked = False
        DEEPPINKToolStripMenuItem.Checked = True

    End Sub

    ''' <summary>
    ''' Saves the favourites list to a file the user picks, one item per line. The format is the one
    ''' the load handler reads back.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        Dim sv As New SaveFileDialog

        sv.Filter = "EVVANO PLAYER FAVORITES (.ypf) | *.ypf"

        ' Cancelling the dialog skips the whole block, so nothing is written and no file is
        ' created.
        If sv.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim FILE As System.IO.StreamWriter
            ' Passing False for append truncates an existing file, so the saved file holds exactly
            ' the current list. For example, saving a two-item list over a five-line file leaves
            ' two lines.
            FILE = My.Computer.FileSystem.OpenTextFileWriter(sv.FileName, False)
            For i As Integer = 0 To (FAVORITES.Items.Count - 1)
                ' WriteLine on an item object writes its text form, one line per item in list
                ' order. An empty list still produces an empty file.
                FILE.WriteLine(FAVORITES.Items(i))
            Next
            ' Closing flushes the writer's buffer to disk; without it the last lines might never
            ' reach the file.
            FILE.Close()
        End If

    End Sub

    ''' <summary>
    ''' Replaces the favourites list with the lines of a file the user picks, reversing what the
    ''' save handler writes.
    ''' </summary>
    Private Sub LoadToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LoadToolStripMenuItem.Click

        Dim ld As New OpenFileDialog

        ld.Filter = "EVVANO PLAYER FAVORITES (.ypf) | *.ypf"

        If ld.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The list is cleared before the file is opened, so loading replaces rather than
            ' merges. If the dialog is cancelled, the current list is kept.
            FAVORITES.Items.Clear()

            Dim FILE As System.IO.StreamReader
            FILE = My.Computer.FileSystem.OpenTextFileReader(ld.FileName)
            ' Reads until the end of the stream and adds each line as one item. A file of three
            ' lines, one of them blank, yields three items, one of them an empty string. An empty
            ' file leaves the list empty.
            Do While FILE.EndOfStream = False
                FAVORITES.Items.Add(FILE.ReadLine())
            Loop
            FILE.Close()

        End If

    End Sub

    ''' <summary>
    ''' Empties the list in memory only; a previously saved favourites file is not touched.
    ''' </summary>
    Private Sub ClearToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ClearToolStripMenuItem.Click
        FAVORITES.Items.Clear()
    End Sub

    Private Sub OpenURLToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenURLToolStripMenuItem.Click
        ' Show opens the form's default instance modelessly, so the main form stays usable while
        ' it is open.
        Dialog32.Show()
    End Sub

    ''' <summary>
    ''' Downloads a small text file and checks whether it mentions this build's version. One of two
    ''' dialogs is shown depending on the result.
    ''' </summary>
    Private Sub CheckForUpdatesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click

        ' WebRequest.Create only builds the request from the URL's scheme. Nothing is sent until
        ' GetResponse is called below.
        Dim dohvatiTxt = WebRequest.Create("http://updates.example/currentversion.txt?attredirects=0&d=1")
        Dim dohvatiCijelateksttxt As String
        Try
            ' GetResponse runs synchronously on the UI thread, so the window stops responding
            ' until the server answers or the request times out.
            Using dohvatiOdgovor As WebResponse = dohvatiTxt.GetResponse
                Using citajStream As StreamReader = New StreamReader(dohvatiOdgovor.GetResponseStream())
                    ' The whole response body is read into one string. The nested Using blocks
                    ' close the reader and the response even if reading throws.
                    dohvatiCijelateksttxt = citajStream.ReadToEnd()
                End Using
            End Using
        Catch ex As WebException
            ' Only WebException is caught. A failed connection or an HTTP error status shows its
            ' message and returns before the comparison, which would otherwise use an unassigned
            ' string.
            MessageBox.Show(ex.Message)
            Return
        End Try
        Dim trenutnaVerzija As String = Application.ProductVersion

        If (dohvatiCijelateksttxt.Contains(trenutnaVerzija)) Then

            Dialog3.Show()

        Else

            Dialog2.Show()

        End If

    End Sub

    ''' <summary>
    ''' Rewrites both status-bar labels from the current time on each tick, so the display lags the
    ''' clock by at most one timer interval.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' HH gives a two-digit hour from 00 to 23, and tt appends the current culture's AM/PM
        ' designator. For example, 2:05:09 in the afternoon shows as 14:05:09 followed by PM in an
        ' English culture.
        ToolStripStatusLabel1.Text = Now.ToString("HH:mm:ss tt")
        ' The date uses day.month.four-digit-year with dots.
        ToolStripStatusLabel2.Text = Now.ToString("dd.MM.yyyy")
    End Sub

    ''' <summary>
    ''' Switches the display from the media player to the Flash control and loads a fixed video into
    ''' it.
    ''' </summary>
    Private Sub HOMEToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HOMEToolStripMenuItem.Click
        ' The Windows Media Player control is stopped first so its audio does not keep playing
        ' behind the Flash control once it is covered.
        wmp.Ctlcontrols.stop()
        ' BringToFront changes only the z-order, so Flash1 is drawn over overlapping controls such
        ' as the player without either being hidden or resized.
        Flash1.BringToFront()
        ' The title label is set before the movie loads, so it already matches by the time the
        ' video starts.
        Label2.Text = "FAITH AND FATE : : VIDEO"
        ' Assigning Movie makes the Flash control load the given address. Setting it again later
        ' replaces whatever was playing.
        Flash1.Movie = "http://www.youtube.com/v/S58ivjU9PeE&feature=player_embedded&version=3"
    End Sub

End Class
