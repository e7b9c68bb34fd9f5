''' <summary>
''' Loads the FLING game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog20

    Private Sub Dialog20_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/FLING.swf"
    End Sub

End Class
