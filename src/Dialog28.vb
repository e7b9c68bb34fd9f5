''' <summary>
''' Loads the SNOWMAGEDDON game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog28

    Private Sub Dialog28_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/SNOWMAGEDDON.swf"
    End Sub

End Class
