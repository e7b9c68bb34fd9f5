''' <summary>
''' Loads the MICROBOATS game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog31

    Private Sub Dialog31_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/MICROBOATS.swf"
    End Sub

End Class
