''' <summary>
''' Loads the INDESTRUC2TANK game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog7

    Private Sub Dialog7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/INDESTRUC2TANK.swf"
    End Sub

End Class
