''' <summary>
''' Loads the SCRATCHTHEBOUNTYHUNTER game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog14

    Private Sub Dialog14_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/SCRATCHTHEBOUNTYHUNTER.swf"
    End Sub

End Class
