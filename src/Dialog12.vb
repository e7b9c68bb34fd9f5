''' <summary>
''' OK switches Form1 to its media player. It sets Flash1's movie to a double-quote character,
''' brings the player and its controls to the front, plays the PLAYBOY extra address with a matching
''' caption, and then closes with result OK. Cancel closes with Cancel.
''' </summary>
Public Class Dialog12

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Form1.Flash1.Movie = Chr(34)
        Form1.wmp.BringToFront()
        Form1.Button4.BringToFront()
        Form1.Button16.BringToFront()
        Form1.Label2.BringToFront()
        Form1.TextBox1.BringToFront()
        Form1.Button6.BringToFront()
        Form1.wmp.URL = "http://media.example/extra/xtras/PLAYBOY.asx"
        Form1.Label2.Text = "PLAYBOY : : EXTRA"
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
