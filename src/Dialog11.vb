''' <summary>
''' Loads the SPROINGRELOADED game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog11

    Private Sub Dialog11_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/SPROINGRELOADED.swf"
    End Sub

End Class
