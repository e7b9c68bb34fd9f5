''' <summary>
''' Loads the IWASHUNGRYBUTTHEREWERECANNONS game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog9

    Private Sub Dialog9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/IWASHUNGRYBUTTHEREWERECANNONS.swf"
    End Sub

End Class
