' Responds to clicks on the form's buttons and menu items. Each country button and EXTRA drops
' down its own context menu. Button2 and the HELP menu item share the same steps: they widen the
' form to 900 and bring RichTextBox2 to the front. They also reset ComboBox1's text to its prompt.
' The form's own width serves as the state that decides whether the panel is treated as already
' open.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Serbia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SRB.Click
        ' The offset (0, SRB.Height) anchors the menu at the button's bottom-left corner, so it
        ' opens directly under the button; each handler below follows the same pattern with its
        ' own button and menu.
        ContextMenuSRB.Show(SRB, 0, SRB.Height)
    End Sub
    Private Sub BIH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIH.Click
        ContextMenuBIH.Show(BIH, 0, BIH.Height)
    End Sub
    Private Sub HRV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HRV.Click
        ContextMenuHRV.Show(HRV, 0, HRV.Height)
    End Sub
    Private Sub MKD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MKD.Click
        ContextMenuMKD.Show(MKD, 0, MKD.Height)
    End Sub
    Private Sub MNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNE.Click
        ContextMenuMNE.Show(MNE, 0, MNE.Height)
    End Sub
    Private Sub SVN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SVN.Click
        ContextMenuSVN.Show(SVN, 0, SVN.Height)
    End Sub
    Private Sub EXTRA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EXTRA.Click
        ContextMenuEXTRA.Show(EXTRA, 0, EXTRA.Height)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' Any width below 900 counts as closed: the form widens to 900 and the panel opens. The
    ''' second block applies at 900.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Me.Width < 900 Then
            Me.Width = 900
            RichTextBox2.BringToFront()
            ' Only the widening path changes Button3's label, so a click while already at 900
            ' leaves Button3's text as it was.
            Button3.Text = "<"
            ComboBox1.Text = "SELECT COUNTRY"
        End If
        ' On the click that widens the form, this check also matches, because the width
        ' is now 900. Its two steps then run a second time with no further effect.
        If Me.Width = 900 Then
            RichTextBox2.BringToFront()
            ComboBox1.Text = "SELECT COUNTRY"
        End If
    End Sub

    Private Sub HELPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HELPToolStripMenuItem.Click
        ' These steps match Button2_Click, so a change to one handler must be copied to the other
        ' to keep the button and menu item in step.
        If Me.Width < 900 Then
            Me.Width = 900
            RichTextBox2.BringToFront()
            Button3.Text = "<"
            ComboBox1.Text = "SELECT COUNTRY"
        End If
        If Me.Width = 900 Then
            RichTextBox2.BringToFront()
            ComboBox1.Text = "SELECT COUNTRY"
        End If

    End Sub

    Private Sub EXITToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EXITToolStripMenuItem.Click
        ' Closing this form ends the application only if it is the startup form.
        Me.Close()
    End Sub

    Private Sub ABOUTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ABOUTToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub


End Class
