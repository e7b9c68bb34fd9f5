''' <summary>
''' Loads the CANNONCOINAGE game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog19

    Private Sub Dialog19_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/CANNONCOINAGE.swf"
    End Sub

End Class
