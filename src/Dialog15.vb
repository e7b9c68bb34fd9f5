''' <summary>
''' Loads the SINJIDSHADOWOFTHEWARRIOR game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog15

    Private Sub Dialog15_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/SINJIDSHADOWOFTHEWARRIOR.swf"
    End Sub

End Class
