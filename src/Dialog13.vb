''' <summary>
''' Loads the ADVENTUREHO game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog13

    Private Sub Dialog13_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/ADVENTUREHO.swf"
    End Sub

End Class
