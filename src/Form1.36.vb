Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub MOVESELECTEDDOWNToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MOVESELECTEDDOWNToolStripMenuItem.Click
        If FAVORITES.SelectedIndex >= 0 AndAlso FAVORITES.SelectedIndex < FAVORITES.Items.Count - 1 Then
            ' The copy goes in two below before the original is removed, e.g. index 2 inserts at
            ' 4.
            Dim i As Integer = FAVORITES.SelectedIndex + 2
            FAVORITES.Items.Insert(i, FAVORITES.SelectedItem)
            FAVORITES.Items.RemoveAt(FAVORITES.SelectedIndex)
            ' Removing the original shifts the copy up one, from 4 to 3.
            FAVORITES.SelectedIndex = i - 1
        End If

    End Sub

End Class
