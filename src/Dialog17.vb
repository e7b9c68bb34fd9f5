''' <summary>
''' Loads the BALLBALANCE game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog17

    Private Sub Dialog17_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/BALLBALANCE.swf"
    End Sub

End Class
