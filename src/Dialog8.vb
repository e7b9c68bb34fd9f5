''' <summary>
''' Loads the INDESTRUCTOTANK game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog8

    Private Sub Dialog8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/INDESTRUCTOTANK.swf"
    End Sub

End Class
