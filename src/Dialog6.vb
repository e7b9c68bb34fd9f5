''' <summary>
''' Loads the HEDGEHOGLAUNCH2 game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog6

    Private Sub Dialog6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/HEDGEHOGLAUNCH2.swf"
    End Sub

End Class
