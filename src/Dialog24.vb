''' <summary>
''' Loads the MAGICORBS game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog24

    Private Sub Dialog24_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/MAGICORBS.swf"
    End Sub

End Class
