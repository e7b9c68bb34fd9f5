''' <summary>
''' Loads the REDFLUXION game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog27

    Private Sub Dialog27_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/REDFLUXION.swf"
    End Sub

End Class
