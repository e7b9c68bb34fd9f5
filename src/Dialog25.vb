''' <summary>
''' Loads the CYBERHORDE game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog25

    Private Sub Dialog25_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/CYBERHORDE.swf"
    End Sub

End Class
