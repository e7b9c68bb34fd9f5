''' <summary>
''' Loads the HELIOADVENTURES game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog21

    Private Sub Dialog21_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/HELIOADVENTURES.swf"
    End Sub

End Class
